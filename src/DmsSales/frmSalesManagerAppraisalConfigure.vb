' Lets a user arrange appraisal pages for a vehicle type. Choosing a type loads its page list and
' shows page 1, with the page's fields in rptPage and the columns still available in rptColumns.
' Most edits build a scratch record "tmp" with the vehicle type in attribute 1, PageNo in
' attribute 2 and a value in attribute 3, then call a server program and refill both grids through
' populateTables. PageNo and PageCount are shared by the paging handlers, so a type must be chosen
' and a page displayed before edits target a real page.
Imports DorleVo
Imports TalvoTia
Imports Navigator.Core.Common

Public Class frmSalesManagerAppraisalConfigure
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Current page, 1-based; set by displayPage and btnAddPage and sent with every server call.
    ''' </summary>
    Private PageNo As Integer
    ''' <summary>
    ''' Highest page count known for the current type; reset to 0 on a type change and otherwise
    ''' only raised.
    ''' </summary>
    Private PageCount As Integer
    ''' <summary>
    ''' Row last clicked in rptPage; cleared to 0 whenever the grids are refilled.
    ''' </summary>
    Private _SelectedRow As Integer


    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub DmsLabel2_Click(sender As Object, e As EventArgs) Handles lblTitle.Click

    End Sub

    Private Sub DmsLabel3_Click(sender As Object, e As EventArgs) Handles DmsLabel3.Click

    End Sub

    Private Sub frmSalesManagerAppraisalConfigure_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub rptPage_Load(sender As Object, e As EventArgs) Handles rptPage.Load

    End Sub

    Private Sub rptPage_RowClicked(rowno As Integer) Handles rptPage.RowClicked
        _SelectedRow = rowno
    End Sub

    Private Sub rptColumns_DoubleClick(sender As Object, e As EventArgs) Handles rptColumns.DoubleClick


    End Sub

    Private Sub rptColumns_Load(sender As Object, e As EventArgs) Handles rptColumns.Load

    End Sub

    Private Async Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        dms.CreateRecordOnly("Pages")

        'Execute this saved list and build the record into a field called PageList
        dms.record("PageList") = dms.CallProg("WIN.APPRAISAL.PAGE.LIST", dms.record("VehicleType"))

        'Now populate the first page.
        PageCount = 0

        ' PageCount was zeroed first so the count comes only from the new type's PageList, not the
        ' previous type's.
        Await displayPage(1)

    End Sub
    Private Async Function displayPage(tmpPageNo As Integer) As Task
        PageNo = tmpPageNo
        ' PageCount keeps the larger value so a page added locally survives; e.g. PageList holds
        ' 3, Add Page makes PageCount 4, listCount 3 is not greater, so "Page 4 of 4" shows with
        ' Next disabled.
        Dim listCount As Integer = dms.Dcount("PageList", 0, 0)
        If listCount > PageCount Then PageCount = listCount
        If PageNo = 1 Then
            btnPrevPage.Enabled = False
        Else
            btnPrevPage.Enabled = True
        End If
        If PageNo < PageCount Then
            btnNextPage.Enabled = True
        Else
            btnNextPage.Enabled = False
        End If
        txtTitle.Amc = PageNo
        lblTitle.Text = "Page " & tmpPageNo & " of " & PageCount

        dms.CreateRecordOnly("tmp")
        Await populateTables()

        _SelectedRow = 0
    End Function

    Private Async Function populateTables() As Task
        'clean up some records
        dms.CreateRecordOnly("tmp3")
        dms.CreateRecordOnly("tmp2")
        'The tools records, currently in use
        dms.data("tmp2", 1, 0, 0) = dms.data("VehicleType", 1, 0, 0)
        dms.data("tmp2", 2, 0, 0) = PageNo

        ' Both grids are queried with the same type and page, each from its own record.
        Await rptPage.PopulateCallAsync("WIN.APPRAISALS.PAGE.DISPLAY", dms.record("tmp2"), False)
        dms.data("tmp3", 1, 0, 0) = dms.data("VehicleType", 1, 0, 0)
        dms.data("tmp3", 2, 0, 0) = PageNo

        Await rptColumns.PopulateCallAsync("WIN.APPRAISALS.AVAILABLE.COLUMN.LIST", dms.record("tmp3"), False)
        _SelectedRow = 0
    End Function

    Private Async Sub rptColumns_RowSelected2(rowNo As Integer) Handles rptColumns.RowSelected2
        'Add this column to the page
        'build the list to send to the program
        Dim fieldtoadd As String = rptColumns(rowNo, 0)
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dms.data("VehicleType", 1, 0, 0)
        dms.data("tmp", 2, 0, 0) = PageNo
        dms.data("tmp", 3, 0, 0) = fieldtoadd

        ' The call completes before the refill, so the new field shows at once.
        dms.CallProg("WIN.APPRAISAL.SETUP.ADD.FIELD", dms.record("tmp"))

        Await populateTables()

    End Sub

    Private Async Sub btnNewField_Click(sender As Object, e As EventArgs) Handles btnNewField.Click
        Dim frm As New frmSalesManagerAppraisalFieldAdd
        ' The dialog is modal, so the grids refresh only after it closes.
        frm.ShowDialog()
        frm.Dispose()
        Await populateTables()

    End Sub

    Private Async Sub btnNextPage_Click(sender As Object, e As EventArgs) Handles btnNextPage.Click
        ' Guard matches the button state so PageNo never passes PageCount.
        If PageNo < PageCount Then
            Await displayPage(PageNo + 1)
        End If

    End Sub

    Private Async Sub btnPrevPage_Click(sender As Object, e As EventArgs) Handles btnPrevPage.Click
        ' Keeps PageNo at 1 or above.
        If PageNo > 1 Then
            Await displayPage(PageNo - 1)
        End If

    End Sub

    Private Async Sub btnAddPage_Click(sender As Object, e As EventArgs) Handles btnAddPage.Click
        'Add a page with an 
        PageCount = PageCount + 1
        ' The new page number is one past the old count; displayPage keeps PageCount unless
        ' PageList holds more pages.
        PageNo = PageCount
        Await displayPage(PageNo)

    End Sub

    Private Async Sub txtTitle_DmsUpdated() Handles txtTitle.DmsUpdated
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dms.data("VehicleType", 1, 0, 0)
        dms.data("tmp", 2, 0, 0) = PageNo
        dms.data("tmp", 3, 0, 0) = txtTitle.Text
        ' Saves the edited title for the page currently shown.
        dms.CallProg("WIN.APPRAISAL.SETUP.SET.TITLE", dms.record("tmp"))
        Await populateTables()

    End Sub

    Private Async Sub rptPage_RowSelected2(rowNo As Integer) Handles rptPage.RowSelected2
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dms.data("VehicleType", 1, 0, 0)
        dms.data("tmp", 2, 0, 0) = PageNo
        ' The field is identified by its row position on the page, not by name.
        dms.data("tmp", 3, 0, 0) = rowNo

        dms.CallProg("WIN.APPRAISAL.SETUP.DELETE.FIELD", dms.record("tmp"))

        Await populateTables()
    End Sub
End Class
