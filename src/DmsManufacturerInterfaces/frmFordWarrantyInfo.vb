' Lets the user pick a concern code for one request entry of a job card. The constructor stores
' the job card and seeds a search request from that entry; the button runs the search, and picking
' a row writes the result back and closes the form.
Imports TalvoTia
Imports DorleVo
Imports DmsObjects
Imports PrideRel
Public Class frmFordWarrantyInfo
    Inherits TalvoTia.frmDmsBase
    Private _RequestNo As Integer
    Public Sub New(ByVal JobCard As DynamicArray, ByVal RequestNo As Integer)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.CreateRecordOnly("JobCard")
        dms.record("JobCard") = JobCard
        _RequestNo = RequestNo
        ' Starts the search from whatever code this request already holds.
        dms.data("searchCCCrequest", 1, 0, 0) = dms.data("JobCard", 138, _RequestNo, 25)
        Refresh()
    End Sub
    Public ReadOnly Property JobCard() As DynamicArray
        Get
            Return dms.record("JobCard")
        End Get
    End Property

    Private Sub DmsReport_RowSelected(rowNo As Integer) Handles DmsReport.RowSelected
        ' Writes the same position the constructor read, as "Code.Description"; callers read it
        ' through JobCard after closing.
        dms.data("JobCard", 138, _RequestNo, 25) = DmsReport(rowNo, "Code") & "." & DmsReport(rowNo, "Description")
        Me.Close()
    End Sub

    Private Async Sub btnFordCCC_Click_1(sender As Object, e As EventArgs) Handles btnFordCCC.Click
        Await DmsReport.PopulateCallAsync("WIN.FORD.CONCERN.CODE.SEARCH", dms.record("searchCCCrequest"), False)
    End Sub

End Class
