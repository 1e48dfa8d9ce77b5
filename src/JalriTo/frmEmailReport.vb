''' <summary>
''' Shows the email report rows for the campaign in camp and opens a detail dialog for a selected
''' row. A row click saves that row's column 0 in rowcl, which the selection handler passes as the
''' customer, with column 1 as the name. Loading fills the grid from the "REP" call, then fetches
''' the "DAT" record into "camp".
''' </summary>
Public Class frmEmailReport
    Public camp As Integer
    ''' <summary>
    ''' Stays -1 until a RowClicked event stores a row's column 0.
    ''' </summary>
    Dim rowcl As Integer = -1

    Private Sub EmailReport_RowClicked(rowno As Integer) Handles EmailReport.RowClicked
        rowcl = EmailReport.Item(rowno, 0)
    End Sub

    Private Sub EmailReport_RowSelected(RowNo As Integer) Handles EmailReport.RowSelected
        Dim p As frmUserEmailReport
        p = New frmUserEmailReport
        p.cust = rowcl
        p.custname = EmailReport.Item(RowNo, 1)
        p.ShowDialog()
        p.Dispose()

    End Sub

    Private Async Sub frmEmailReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = "REP"
        dms.data("tmp", 2) = camp
        Await EmailReport.PopulateCallAsync("WIN.EMAIL.REPORT", dms.Record("tmp"), False)
        EmailReport.Splits(0).DisplayColumns(0).Width = 180
        EmailReport.Splits(0).DisplayColumns(1).Width = 180
        EmailReport.Splits(0).DisplayColumns(2).Width = 180
        EmailReport.Splits(0).DisplayColumns(3).Width = 100
        EmailReport.Splits(0).DisplayColumns(4).Width = 80
        EmailReport.Splits(0).DisplayColumns(5).Width = 120
        EmailReport.Splits(0).DisplayColumns(6).Width = 80
        EmailReport.Splits(0).DisplayColumns(7).Width = 300

        dms.CreateRecordOnly("camp")
        ' Reuses the "tmp" record so that only the mode field changes from "REP".
        dms.data("tmp", 1) = "DAT"
        dms.data("tmp", 2) = camp
        dms.Record("camp") = dms.CallProg("WIN.EMAIL.REPORT", dms.Record("tmp"))
        ' A first field of "0" becomes empty; otherwise "7" and "Spring" become "7 - Spring".
        If dms.data("camp", 1) = "0" Then
            dms.data("camp", 1) = ""
        Else
            dms.data("camp", 1) = dms.data("camp", 1) + " - " + dms.data("camp", 2)
        End If
    End Sub
End Class
