' Shows the labour lines of one request held in the "vhcLabourList" record, lets the user edit one
' line, and saves a comment. The constructor creates the record empty, and Load reads whatever it
' holds when the form is shown, so anything assigned through VhcRecord in between is what appears.
' Load copies the request's comment into a separate "vhcComment" record and then fills the grid.
' Picking a grid row opens FrmVhcAddLabour with that line's values, and confirming writes them
' back. The form closes with OK after a confirmed edit or a comment save, and with Cancel
' otherwise.
Imports TalvoTia
Imports DorleVo
Imports PrideRel

Public Class FrmVhcViewLabours
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Selects the value position inside every vhcLabourList field, so each read and write in this
    ''' form is confined to one request.
    ''' </summary>
    Private ReadOnly _requestNumber As Integer
    ''' <summary>
    ''' Only passed on to FrmVhcAddLabour.
    ''' </summary>
    Private ReadOnly _jobNumber As String

    Public Sub New(jobNumber As String, requestNumber As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Must run before any get or set on "vhcLabourList", because both the property and Load
        ' address this record by name.
        dms.CreateRecordOnly("vhcLabourList")
        _requestNumber = requestNumber
        _jobNumber = jobNumber
        ' Add any initialization after the InitializeComponent() call.

    End Sub

#Region "Properties"
    ''' <summary>
    ''' Record for storing the vhc labours
    ''' </summary>
    ''' <value>vhcLabourList</value>
    ''' <returns>vhcLabourList</returns>
    Public Property VhcRecord() As DynamicArray
        Get
            Return dms.get_record("vhcLabourList")
        End Get
        Set(value As DynamicArray)
            dms.set_record("vhcLabourList", value)
        End Set
    End Property
#End Region

    Private Sub FrmVhcViewLabours_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Pick up the primary comment for the fault
        dms.set_data("vhcComment", 1, 0, 0, dms.get_data("vhcLabourList", 6, _requestNumber, 0))
        PopulateVhcLabours()
    End Sub

    Private Sub PopulateVhcLabours()

        Dim ds As New DataSet
        Dim tblVhcLabour As New DataTable
        tblVhcLabour = ds.Tables.Add("vhcLabourList")

        With tblVhcLabour
            .Columns.Add("Description", GetType(String))
            .Columns.Add("Hourly Labour", GetType(String))
            .Columns.Add("Time", GetType(String))
            .Columns.Add("Price Excl Tax", GetType(String))
            .Columns.Add("Tax Rate", GetType(String))
            .Columns.Add("Price Inc Tax", GetType(String))
            .Columns.Add("Deleted", GetType(Boolean))

            .BeginLoadData()
            ' The row count comes from field 32 alone; if it holds 3 entries for this request,
            ' rows for sub-values 1 to 3 are built.
            Dim intFaultRows As Integer = dms.get_Dcount("vhcLabourList", 32, _requestNumber)
            Dim r As DataRow
            Dim i As Integer
            For i = 1 To intFaultRows
                r = tblVhcLabour.NewRow
                r("Description") = dms.get_data("vhcLabourList", 38, _requestNumber, i)
                ' The money columns (fields 28, 30 and 29) are read with get_datamr2, while the
                ' other columns take the raw get_data value.
                r("Hourly Labour") = dms.get_datamr2("vhcLabourList", 28, _requestNumber, i)
                r("Time") = dms.get_data("vhcLabourList", 33, _requestNumber, i)
                r("Price Excl Tax") = dms.get_datamr2("vhcLabourList", 30, _requestNumber, i)
                r("Tax Rate") = dms.get_data("vhcLabourList", 35, _requestNumber, i)
                r("Price Inc Tax") = dms.get_datamr2("vhcLabourList", 29, _requestNumber, i)

                ' Only a field 36 value of exactly "1" marks the line deleted; empty or any other
                ' value gives False.
                r("Deleted") = dms.get_data("vhcLabourList", 36, _requestNumber, i) = "1"
                .Rows.Add(r)
            Next
            ' Marks the loaded rows as unchanged, so the table starts with no pending edits.
            .AcceptChanges()
            .EndLoadData()
        End With

        RptVhcLabours.DataSource = ds.Tables("vhcLabourList").DefaultView
        RptVhcLabours.GridView1.RowHeight = 35
        RptVhcLabours.AutoWidthColumn()
    End Sub

    Private Sub RptVhcLabours_RowSelected(rowNo As Integer) Handles RptVhcLabours.RowSelected
        Dim blAddLabour As Boolean = False
        ' A negative row number means no row is selected, and nothing happens.
        If rowNo >= 0 Then
            ' Grid rows count from 0 while sub-values count from 1, so grid row 0 is sub-value 1.
            Dim i As Integer = rowNo + 1
            Using frm As New FrmVhcAddLabour(_jobNumber)
                frm.Description = dms.get_data("vhcLabourList", 38, _requestNumber, i)
                frm.Rate = dms.get_datamr2("vhcLabourList", 28, _requestNumber, i)
                frm.Total = dms.get_datamr2("vhcLabourList", 29, _requestNumber, i)
                frm.Net = dms.get_datamr2("vhcLabourList", 30, _requestNumber, i)
                frm.Discount = dms.get_data("vhcLabourList", 31, _requestNumber, i)
                frm.Time = dms.get_data("vhcLabourList", 33, _requestNumber, i)
                frm.VatPercentage = dms.get_data("vhcLabourList", 35, _requestNumber, i)
                frm.LabourCode = dms.get_data("vhcLabourList", 37, _requestNumber, i)
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    dms.set_data("vhcLabourList", 38, _requestNumber, i, frm.Description)
                    dms.set_data("vhcLabourList", 28, _requestNumber, i, frm.Rate)
                    dms.set_data("vhcLabourList", 29, _requestNumber, i, frm.Total)
                    dms.set_data("vhcLabourList", 30, _requestNumber, i, frm.Net)
                    dms.set_data("vhcLabourList", 31, _requestNumber, i, frm.Discount)
                    dms.set_data("vhcLabourList", 33, _requestNumber, i, frm.Time)
                    dms.set_data("vhcLabourList", 35, _requestNumber, i, frm.VatPercentage)
                    dms.set_data("vhcLabourList", 37, _requestNumber, i, frm.LabourCode)
                    blAddLabour = True
                End If
            End Using
            ' The form closes only after the editor returns OK; otherwise it stays open for
            ' another choice.
            If blAddLabour Then
                DialogResult = DialogResult.OK
                Close()
            End If
        End If
    End Sub

    Private Sub BtnVhcCancel_Click(sender As Object, e As EventArgs) Handles BtnVhcCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub btnSaveComment_Click(sender As Object, e As EventArgs) Handles btnSaveComment.Click
        ' Writes the edited comment back to sub-value 0 of field 6, the same place Load read it
        ' from.
        dms.set_data("vhcLabourList", 6, _requestNumber, 0, dms.get_data("vhcComment", 1, 0, 0))
        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
