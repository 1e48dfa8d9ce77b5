''' <summary>
''' Shows the signed-in user's clock card for a chosen date. Load puts staff number and name into
''' tmp slot 1, reads the Staff record and sets AllowAlter; the button needs a date in tmp slot 2,
''' then opens frmClockCard modally with both.
''' </summary>
Public Class frmAttendanceMyTimesheet
    Dim AllowAlter As Boolean
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmAttendanceMyTimesheet_Load(sender As Object, e As EventArgs) Handles Me.Load
        dms.data("tmp", 1, 0, 0) = Me.dmsuser.StaffNo & " - " & Me.dmsuser.StaffName
        dms.CreateRecord("Staff", "STAFF", Me.dmsuser.StaffNo, DorleVo.clsDmsData.ReadAction.rasTraining)
        ' AllowAlter is true only when locate finds "1000" at 54, 0 of the Staff record just
        ' created.
        If dms.locate("Staff", "1000", 54, 0) Then
            AllowAlter = True
        Else
            AllowAlter = False
        End If
    End Sub
    Private Sub btnShowCC_Click(sender As Object, e As EventArgs) Handles btnShowCC.Click
        If dms.data("tmp", 2, 0, 0) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Error: Please Input a Date!", MsgBoxStyle.Exclamation, "My Timesheet")
            Exit Sub
        Else
            Try
                Dim frmclkcard As New frmClockCard(Me.dmsuser.StaffNo, dms.data("tmp", 2, 0, 0), AllowAlter, False)
                frmclkcard.ShowDialog()
                frmclkcard.Dispose()
                ' Collecting twice also reclaims objects released by the first round of
                ' finalizers.
                GC.Collect()
                GC.WaitForPendingFinalizers()
                GC.Collect()
                GC.WaitForPendingFinalizers()
            Catch ex As Exception
                Me.WriteDiagnostics("frmAttendanceMyTimesheet_btnShowCC - Error: " & ex.Message, Nothing)
                Exit Sub
            End Try
        End If
    End Sub
End Class
