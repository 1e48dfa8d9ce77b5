''' <summary>
''' Populates UserEmailReport on load by passing a "tmp" record holding "USER" and cust to the
''' WIN.USER.EMAIL.REPORT call. Selecting a row then passes a "CLICK" record holding cust and that
''' row's columns 0 and 7 to the same call to populate emailcamprep. Set cust and custname before
''' the form loads.
''' </summary>
Public Class frmUserEmailReport
    Public cust As Integer
    Public custname As String
    ''' <summary>
    ''' These hold the current row's columns 0, 7 and 2; RowClicked only stores them, and only
    ''' RowSelected uses them.
    ''' </summary>
    Dim rowclk As String
    Dim rowclk2 As String
    Dim rowclk3 As String
    Private Sub frmUserEmailReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GroupControl2.Text = custname
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = "USER"
        dms.data("tmp", 2) = cust

        UserEmailReport.PopulateCallAsync("WIN.USER.EMAIL.REPORT", dms.Record("tmp"), False)

    End Sub

    Private Sub UserEmailReport_RowClicked(rowno As Integer) Handles UserEmailReport.RowClicked
        rowclk = UserEmailReport.Item(rowno, 0)
        rowclk2 = UserEmailReport.Item(rowno, 7)
        rowclk3 = UserEmailReport.Item(rowno, 2)
    End Sub

    ''' <summary>
    ''' Reads the row values from RowNo, so selection without a preceding click uses the selected row.
    ''' </summary>
    Private Sub UserEmailReport_RowSelected(RowNo As Integer) Handles UserEmailReport.RowSelected
        rowclk = UserEmailReport.Item(RowNo, 0)
        rowclk2 = UserEmailReport.Item(RowNo, 7)
        rowclk3 = UserEmailReport.Item(RowNo, 2)
        GroupControl1.Text = rowclk3
        dms.CreateRecordOnly("tmpclick")

        ' Field 1 tells the shared report call which request this is: "CLICK" here, "USER" on
        ' load.
        dms.data("tmpclick", 1) = "CLICK"
        dms.data("tmpclick", 2) = cust
        dms.data("tmpclick", 3) = rowclk
        dms.data("tmpclick", 4) = rowclk2
        emailcamprep.PopulateCallAsync("WIN.USER.EMAIL.REPORT", dms.Record("tmpclick"), False)
    End Sub
End Class
