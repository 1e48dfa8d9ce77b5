' Fetches the current branch's Lombard settings from a server program when the form loads, and
' sends them back when it closes. The shared "settings" record links the steps: Load fills it, the
' two radio buttons write its field 9, and Save copies it into a fresh "args" record. Load must
' run first, so that fields 1 to 8 hold fetched values when Save passes them back unchanged.
Imports System.ComponentModel

Public Class frmLombardSettings
	Inherits TalvoTia.frmDmsBase

	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		'Add any initialization after the InitializeComponent() call
	End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmLombardSettings_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub FrmLombardSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The new "args" record carries the branch number in field 1, which both server calls
            ' receive.
            dms.CreateRecordOnly("args")
            dms.data("args", 1) = dmsuser.BranchNo
            dms.Record("settings") = dms.CallProg("WIN.LOMBARD.SETTINGS.GET", dms.Record("args"))

            ' A field 9 value of 1 selects Delivered; any other value, including an empty one,
            ' selects Invoiced.
            If dms.data("settings", 9) = 1 Then
                rbDelivered.Checked = True
            Else
                rbInvoiced.Checked = True
            End If

        Catch ex As Exception
            WriteDiagnostics("frmLombardSettings_frmLombardSettings_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub Save()

        Try
            dms.CreateRecordOnly("args")
            dms.data("args", 1) = dmsuser.BranchNo
            ' Fields 1 to 8 shift up one slot to arguments 2 to 9, while field 9 goes to argument
            ' 20; for example, Delivered sends "1" in slot 20.
            dms.data("args", 2) = dms.data("settings", 1)
            dms.data("args", 3) = dms.data("settings", 2)
            dms.data("args", 4) = dms.data("settings", 3)
            dms.data("args", 5) = dms.data("settings", 4)
            dms.data("args", 6) = dms.data("settings", 5)
            dms.data("args", 7) = dms.data("settings", 6)
            dms.data("args", 8) = dms.data("settings", 7)
            dms.data("args", 9) = dms.data("settings", 8)
            dms.data("args", 20) = dms.data("settings", 9)

            ' The reply is kept in "res" but not checked here.
            dms.Record("res") = dms.CallProg("WIN.LOMBARD.SETTINGS.SET", dms.Record("args"))
        Catch ex As Exception
            WriteDiagnostics("frmLombardSettings_Save - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub FrmLombardSettings_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Try
            ' Saving runs on every close, including the button's Close call, so the button needs
            ' no save of its own.
            Save()
        Catch ex As Exception
            WriteDiagnostics("frmLombardSettings_frmLombardSettings_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rbInvoiced_CheckedChanged(sender As Object, e As EventArgs) Handles rbInvoiced.CheckedChanged
        Try
            ' The string "0" is stored here, which Load's comparison with 1 treats as Invoiced.
            dms.data("settings", 9) = "0"
        Catch ex As Exception
            WriteDiagnostics("frmLombardSettings_rbInvoiced_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rbDelivered_CheckedChanged(sender As Object, e As EventArgs) Handles rbDelivered.CheckedChanged
        Try
            dms.data("settings", 9) = "1"
        Catch ex As Exception
            WriteDiagnostics("frmLombardSettings_rbDelivered_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

End Class
