' Fetches the extension record for the constructor's code when the form loads, then on Close
' writes that code into field 5 and passes the record to WIN.CTI.EXTENSION.SET.
Imports TalvoTia
Public Class frmPhoneExtensionSetup
    Dim _vmc As String

    Sub New(vmc As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _vmc = vmc

    End Sub

    Private Sub frmPhoneExtensionSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = _vmc
        dms.record("Extension") = dms.CallProg("WIN.CTI.EXTENSION.GET", dms.record("tmp"))

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Relies on the Load handler having already filled the "Extension" record.
        dms.data("Extension", 5, 0, 0) = _vmc
        dms.CallProg("WIN.CTI.EXTENSION.SET", dms.record("Extension"))
        Close()
    End Sub

End Class
