' Walks the user through a tabbed chain of vehicle lists: type, make, model, generation and
' derivative. A single "Selection" record is built on load, with the stock number in field 7. Each
' step writes a mode letter into field 1 and sends the whole record to "WIN.AUTOTRADER.TAXONOMY"
' to fill the next list, so every request carries all the choices made so far. Clicking a row
' stores that row's first two columns in the field for its level. The final button sends "SAVE"
' and closes the form, leaving SelectedModel for the caller to read.
Imports DorleVo

Public Class frmAutoTradeTaxonomy
    ''' <summary>
    ''' Stays an empty string when the parameterless constructor is used, and that value is still
    ''' sent in field 7.
    ''' </summary>
    Dim _stockNo As String = ""

    Public Sub New(ByVal stockno As String)
        Me.InitializeComponent()
        Me._stockNo = stockno

    End Sub
    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Private Sub frmAutoTradeTaxonomy_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load the type list
        dms.CreateRecordOnly("Selection")
        ' Field 1 selects which list the call returns; "T" asks for the type list.
        dms.data("Selection", 7) = _stockNo
        dms.data("Selection", 1) = "T"
        rptType.PopulateCallAsync("WIN.AUTOTRADER.TAXONOMY", dms.record("Selection"), False)


    End Sub


    Private Sub btnTypeNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTypeNext.Click
        ' The type chosen earlier is held in field 2 of the same record, so it travels with this
        ' "M" request.
        dms.data("Selection", 1) = "M"
        rptMake.PopulateCallAsync("WIN.AUTOTRADER.TAXONOMY", dms.record("Selection"), False)
        TabControl1.SelectedTab = tabMake
    End Sub

    Private Sub btnMakeNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMakeNext.Click
        dms.data("Selection", 1) = "O"
        rptModel.PopulateCallAsync("WIN.AUTOTRADER.TAXONOMY", dms.record("Selection"), False)
        TabControl1.SelectedTab = tabModel

    End Sub

    Private Sub rptType_RowClicked(ByVal rowno As Integer) Handles rptType.RowClicked
        ' Field 2 holds column 0 of the clicked row as value 1 and column 1 as value 2; make,
        ' model, generation and derivative use fields 3 to 6 in the same way.
        dms.data("Selection", 2, 1) = rptType.Item(rowno, 0)
        dms.data("Selection", 2, 2) = rptType.Item(rowno, 1)
    End Sub
    Private Sub rptMake_RowClicked(ByVal rowno As Integer) Handles rptMake.RowClicked
        dms.data("Selection", 3, 1) = rptMake.Item(rowno, 0)
        dms.data("Selection", 3, 2) = rptMake.Item(rowno, 1)
    End Sub


    Private Sub btnModelNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModelNext.Click

        dms.data("Selection", 1) = "G"
        rptGeneration.PopulateCallAsync("WIN.AUTOTRADER.TAXONOMY", dms.record("Selection"), False)
        TabControl1.SelectedTab = tabGeneration
    End Sub

    Private Sub rptModel_RowClicked(ByVal rowno As Integer) Handles rptModel.RowClicked
        dms.data("Selection", 4, 1) = rptModel.Item(rowno, 0)
        dms.data("Selection", 4, 2) = rptModel.Item(rowno, 1)
    End Sub

    Private Sub btnGenerationNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerationNext.Click
        dms.data("Selection", 1) = "D"
        rptDerivative.PopulateCallAsync("WIN.AUTOTRADER.TAXONOMY", dms.record("Selection"), False)
        TabControl1.SelectedTab = tabDerivative
    End Sub

    Private Sub rptGeneration_RowClicked(ByVal rowno As Integer) Handles rptGeneration.RowClicked
        dms.data("Selection", 5, 1) = rptGeneration.Item(rowno, 0)
        dms.data("Selection", 5, 2) = rptGeneration.Item(rowno, 1)
    End Sub

    Private Sub rptDerivative_RowClicked(ByVal rowno As Integer) Handles rptDerivative.RowClicked
        ' Column 1 is kept here so the caller can still read it through SelectedModel after the
        ' form closes.
        _SelectedModel = rptDerivative.Item(rowno, 1)
        dms.data("Selection", 6, 1) = rptDerivative.Item(rowno, 0)
        dms.data("Selection", 6, 2) = rptDerivative.Item(rowno, 1)
    End Sub

    Private Async Sub btnDerivativeSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDerivativeSelect.Click

        dms.data("Selection", 1) = "SAVE"
        ' This is the only call that is awaited, so the form closes only after the SAVE request
        ' finishes.
        Await rptDerivative.PopulateCallAsync("WIN.AUTOTRADER.TAXONOMY", dms.record("Selection"), False)

        Me.Close()
    End Sub

    Private _SelectedModel As String

    ''' <summary>
    ''' Returns Nothing if no derivative row was clicked.
    ''' </summary>
    Public ReadOnly Property SelectedModel() As String
        Get
            Return _SelectedModel
        End Get
    End Property

End Class
