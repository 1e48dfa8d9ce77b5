' Shows an activity list on a form that stays hidden after construction. Start passes the
' clsDmsData.Date value to the list as a string, starts the list through Load_Data, then starts
' Timer1 so each tick reloads it. Each method with code logs its own errors to diagnostics.
Option Strict On
Option Explicit On

Imports DorleVo.clsDmsData

Friend Class frmDMSActivityList
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.Visible = False

    End Sub

    Public Sub Start()
        Try
            ' The date is assigned before Load_Data so the list's Start already has it.
            ActivityList1.Date = CStr(DorleVo.clsDmsData.[Date]())
            Load_Data()

            ' If setting the date throws, the timer never starts; Load_Data traps its own errors,
            ' so a failed first load still starts it.
            Timer1.Start()
        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsDiary.frmDMSActivityList.Start - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub HideCloseButton()
        Try
            btnClose.Visible = False
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmDMSActivityList.HideCloseButton - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmDMSActivityList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub Load_Data()

        Try
            ActivityList1.Start()

        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsDiary.frmDMSActivityList.Load_Data - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Try
            ' Ticks reload through the list's Load_Data, not its Start.
            ActivityList1.Load_Data()

        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsDiary.frmDMSActivityList.Timer1_Tick - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub grdActivity_Load(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ActivityList1_RowSelected(ByVal RowNo As Integer) Handles ActivityList1.RowSelected

    End Sub
End Class
