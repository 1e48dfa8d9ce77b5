' Edits one Action record in dms: both constructors set the customer id in field 1, and an
' existing action also sets its number in field 2 and is loaded by a program call. Completed
' stamps field 7, and Save sends the record off and closes.
Imports DorleVo.DmsTextBox
Imports DorleVo
Imports TalvoTia
Imports DmsEnums
Imports System.Windows.Forms
Imports DmsEventArgs
Public Class frmDmsProjectAction
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal CustomerId As String)
        InitializeComponent()
        dms.CreateRecordOnly("Action")
        dms.data("Action", 1) = CustomerId
    End Sub
    Public Sub New(ByVal CustomerId As String, ByVal ActionNo As String)
        InitializeComponent()
        dms.CreateRecordOnly("Action")
        dms.data("Action", 1) = CustomerId
        dms.data("Action", 2) = ActionNo
        ' Fields 1 and 2 are set first because the record passed to the load program carries them,
        ' and its returned record then replaces the local one.
        dms.record("Action") = dms.CallProg("WIN.DMS.PROJECTS.ACTION.LOAD", dms.record("Action"))
    End Sub

    Private Sub btnCompleted_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCompleted.Click
        ' Another click overwrites the date, and the stamp stays local until Save sends the
        ' record.
        dms.data("Action", 7) = CStr(clsDmsData.Date())
    End Sub
    Private Sub DmsSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsSave.Click
        ' The save program's return value is ignored, and the form closes whatever it returns.
        dms.CallProg("WIN.DMS.PROJECTS.ACTION.SAVE", dms.record("Action"))
        Me.Close()
    End Sub
End Class
