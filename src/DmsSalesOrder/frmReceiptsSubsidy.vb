''' <summary>
''' Lets the user view, add and remove subsidy lines held in a sales order record. The constructor
''' stores the record under "SalesOrder", and the SalesOrder property hands back that same record
''' with any edits. Attribute 131 holds the descriptions and attribute 132 the amounts, one value
''' per line, kept in step by position. Each add or remove rewrites the record and then rebuilds the
''' grid from it.
''' </summary>
Public Class frmReceiptsSubsidy
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set by a row click and read by Remove. Remove is only enabled after a click, so the row has
    ''' been chosen first.
    ''' </summary>
    Private _CurrentRow As Integer

    Public Sub New(ByVal SalesOrder As PrideRel.DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The record must be created before it is assigned. Every later read or write goes through
        ' this named record.
        Dms.CreateRecordOnly("SalesOrder")
        Dms.Record("SalesOrder") = SalesOrder

    End Sub


    Private Sub frmReceiptsSubsidy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PopulateTable()


    End Sub

    Private Sub PopulateTable()

        Try

            Me.tblCashSubsidy.ClearTable()
            Me.tblCashSubsidy.Cols = 2
            Me.tblCashSubsidy.ColHeaderDesc(1) = "Description"
            Me.tblCashSubsidy.ColWidth(1) = 200
            Me.tblCashSubsidy.ColHeaderDesc(2) = "Subsidy"
            Me.tblCashSubsidy.ColWidth(2) = 80
            Me.tblCashSubsidy.ColJustification(2) = HorizontalAlignment.Right
            Me.tblCashSubsidy.resizeTable()

            ' The line count comes from attribute 132's partner, attribute 131. Rows are added in
            ' value order, so grid row x shows description x beside amount x. DataMr2 formats the
            ' amount for display.
            Dim Count As Integer = Dms.Dcount("SalesOrder", 131)
            For x As Integer = 1 To Count
                Me.tblCashSubsidy.AddRow(New String() _
                    {Dms.Data("SalesOrder", 131, x, 0) _
                    , Dms.DataMr2("SalesOrder", 132, x, 0)}, False, False)
            Next x

        Catch ex As Exception
            Me.WriteDiagnostics("frmReceiptsSubsidy_PopulateTable - Error: " & ex.Message)
        End Try
    End Sub

    Public ReadOnly Property SalesOrder() As PrideRel.DynamicArray
        Get
            SalesOrder = Dms.Record("SalesOrder")
        End Get

    End Property

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Both the description and the price must be filled in. Otherwise the two attributes
            ' would fall out of step.
            If Dms.Data("Subsidy", 1, 0, 0) = "" Or Dms.Data("Subsidy", 2, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Must enter both a description and price!", MsgBoxStyle.Exclamation, "Receipts Subsidy")
                Exit Sub
            End If

            ' The new line goes one past the current count. For example, with 2 descriptions
            ' present, both fields are written at position 3.
            Dim Count As Integer = Dms.Dcount("SalesOrder", 131) + 1
            Dms.Data("SalesOrder", 131, Count, 0) = Dms.Data("Subsidy", 1, 0, 0)
            Dms.Data("SalesOrder", 132, Count, 0) = Dms.Data("Subsidy", 2, 0, 0)

            PopulateTable()

        Catch ex As Exception
            Me.WriteDiagnostics("frmReceiptsSubsidy_btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblCashSubsidy_RowSelected(ByVal RowNo As Integer) Handles tblCashSubsidy.RowSelected

    End Sub

    Private Sub tblCashSubsidy_RowClick(ByVal RowNo As Integer) Handles tblCashSubsidy.RowClick
        Try

            _CurrentRow = RowNo
            Me.btnRemove.Enabled = True

        Catch ex As Exception
            Me.WriteDiagnostics("frmReceiptsSubsidy_tblCashSubsidy_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try

            ' The same position is deleted from both attributes so the descriptions and amounts
            ' stay paired.
            Dms.Delete("SalesOrder", 131, _CurrentRow, 0)
            Dms.Delete("SalesOrder", 132, _CurrentRow, 0)
            PopulateTable()
            Me.btnRemove.Enabled = False
        Catch ex As Exception
            Me.WriteDiagnostics("frmReceiptsSubsidy_btnRemove_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
