' Shows the bookings still allocated to one loan car, first from data the caller passes in.
' Double-clicking a row opens that booking's job in a modal dialog, and the list is then fetched
' again from the server. When few enough rows remain, the Delete button becomes enabled. Delete
' asks the server to remove the car and closes the form.
Imports DorleVo

Public Class FrmLoanCarReassignment

#Region "Declarations"

    Private ReadOnly _loanCarId As String

#End Region

#Region "Constructor"
    Public Sub New(dynamicArray As PrideRel.DynamicArray, loanCarId As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("report")
        ' The caller's array becomes the "report" record, so the first display needs no server
        ' call.
        dms.record("report") = dynamicArray
        _loanCarId = loanCarId

        LblLoanCar.Text = $"Loan car #{_loanCarId} is allocated to the listed bookings." & vbNewLine &
                          "Please manage each booking by double-clicking the row and then press the Delete button."

    End Sub
#End Region

#Region "Methods"

    Private Sub PopulateReport()
        TalvoTia.FormProgressPanel.ShowProgressPanel(Me)
        ' The "report" record is turned into a data set, and the default view of its first table
        ' is bound to the grid.
        Dim loanCarAllocated As DataView = dms.BuildDataSet("report").Tables(0).DefaultView
        RptLoanCarAllocated.DataSource = loanCarAllocated

        RptLoanCarAllocated.AutoWidthColumn()

        TalvoTia.FormProgressPanel.CloseProgressPanel(Me)
    End Sub

    Private Sub DisplayJob(ByVal jobNo As String)
        Using form As New frmWorkshopJobProcessing(jobNo)
            form.ShowDialog()
        End Using
    End Sub

    Private Sub LoanCarHasActiveBookings()
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = _loanCarId
        ' The loan car id goes in the first field of "tmp", and the server's reply replaces the
        ' whole "report" record before the grid is rebound.
        dms.record("report") = dms.CallProg("WIN.LOANCARS.GETBOOKINGS", dms.record("tmp"))
        PopulateReport()

        ' Delete is enabled once the count on "report" is two or less, and nothing in this form
        ' disables it again.
        If dms.Dcount("report", 0, 0) <= 2 Then
            BtnDelete.Enabled = True
        End If
    End Sub

    Private Sub DeleteLoanCar()
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = _loanCarId
        ' The reply is written back into "tmp" and never read, so Close runs whatever the server
        ' answers.
        dms.record("tmp") = dms.CallProg("WIN.LOANCARS.DELETE", dms.record("tmp"))
    End Sub

#End Region

#Region "Events"

    Private Sub FrmLoanCarReassignment_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        PopulateReport()
    End Sub

    Private Sub RptLoanCarAllocated_RowSelected2(ByVal rowNo As Integer) Handles RptLoanCarAllocated.RowSelected2
        ' Column 0 of the chosen row is passed to the job form as the job number, and bookings
        ' reload only after that dialog closes.
        DisplayJob(RptLoanCarAllocated(rowNo, 0))

        LoanCarHasActiveBookings()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        DeleteLoanCar()
        Me.Close()
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

#End Region

End Class
