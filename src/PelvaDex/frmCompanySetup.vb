' Fetches a company record by its number through WIN.COMPANY.GET when the form is built, then
' passes that record to WIN.COMPANY.SET on close; a failed save is logged and leaves the form
' open.
Imports DorleVo
Public Class frmCompanySetup
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal CompanyNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Company")

        ' The company number travels in a scratch "tmp" record, field 1, as the argument to the
        ' fetch.
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, CompanyNo)
        dms.set_record("Company", dms.CallProg("WIN.COMPANY.GET", dms.get_record("tmp")))

    End Sub

    Private Sub frmCompanySetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            dms.CallProg("WIN.COMPANY.SET", dms.get_record("Company"))
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmCompanySetup_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
