' Loads a user by email address, shows that user's roles and training courses in two reports, and
' saves the user when the form closes or a role is added. The email comes from the constructor or
' from edits in DmsTextBox1. A scratch record "tmp" passes the email as field 1 to each load call,
' and record "User" holds the loaded user that gets saved.
Imports DorleVo
Imports PrideRel
Imports Navigator.Core.Common

Public Class frmDmsImplementationUser
    Inherits TalvoTia.frmDmsBase
    Private _emailAddress As String
    Private _ProjectId As String
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(Email As String)
        InitializeComponent()
        _emailAddress = Email
    End Sub
#Region "Properties"
    Public Property ProjectId() As String
        Get
            Return _ProjectId
        End Get
        Set(ByVal value As String)
            _ProjectId = value
        End Set
    End Property
#End Region

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        _emailAddress = DmsTextBox1.Text
    End Sub

    Private Async Sub frmDmsImplementationUser_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' An empty email skips all three load calls.
        If _emailAddress <> "" Then
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _emailAddress
            dms.record("User") = Await dms.CallProgAsync("WIN.DMS.USER.LOAD", dms.record("tmp"))
            Await DmsReport1.PopulateCallAsync("WIN.DMS.USER.ROLES.LOAD", dms.record("tmp"), False)
            Await rptCourses.PopulateCallAsync("WIN.DMS.CUSTOMER.TRAINING.LIST", dms.record("tmp"), False)
        End If
    End Sub

    Private Async Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' While field 1 of User is empty, nothing is saved and the form stays open.
        If (dms.data("User", 1, 0, 0)) <> "" Then
            Me.Hide()
            ' An existing field 4 value is kept, and ProjectId fills it only when it is blank.
            If dms.data("User", 4, 0, 0) = "" Then dms.data("User", 4, 0, 0) = ProjectId
            Await dms.CallProgAsync("WIN.DMS.USER.SAVE", dms.record("User"))
            Me.Close()
        End If
    End Sub

    Private Async Sub btnAddRole_Click(sender As Object, e As EventArgs) Handles btnAddRole.Click
        dms.data("User", 3, -1, 0) = dms.PopupTableSelector("New Learning Path", "DMS.JOB.ROLE", True, "")
        ' The save runs synchronously before the roles report is reloaded, so the reload sees the
        ' new role.
        dms.CallProg("WIN.DMS.USER.SAVE", dms.record("User"))
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = _emailAddress
        Await DmsReport1.PopulateCallAsync("WIN.DMS.USER.ROLES.LOAD", dms.record("tmp"), False)
    End Sub
End Class
