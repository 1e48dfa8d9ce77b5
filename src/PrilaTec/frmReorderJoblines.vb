Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Tile
''' <summary>
''' Reorder joblines Form.
''' </summary>
Public Class frmReorderJoblines

    ''' <summary>
    ''' Ref# of this Jobcard record
    ''' </summary>
    Private JobNo As String
    ''' <summary>
    ''' No. of joblines in this Jobcard
    ''' </summary>
    Private JobCount As Integer
    ''' <summary>
    ''' jobcard data
    ''' </summary>
    Private WithEvents dms As DorleVo.clsDmsData
    ''' <summary>
    ''' Creates an instance of this form for specified jobcard
    ''' </summary>
    ''' <param name="_JobNo">ref# of jobcard record</param>
    ''' <param name="_dms">dms object</param>
    Public Sub New(ByVal _JobNo As String, ByVal _dms As DorleVo.clsDmsData)
        ' This call is required by the designer.
        InitializeComponent()
        JobNo = _JobNo
        dms = _dms
        JobCount = dms.Dcount("Jobcard", 5, 0)

    End Sub
    Private Sub frmReorderJoblines_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If JobNo = "" OrElse dms.Record("Jobcard").StringVal = "" Then
            Me.Close()
            Return
        End If
        Try
            Dim Jobs As New List(Of MyItem)
            'Add lines that are not of type "O" to the list
            For n As Integer = 1 To JobCount
                ' This filter must match the one in BtnApply_Click, which walks the same lines to
                ' fill the positions.
                If dms.Data("Jobcard", 7, n, 0) <> "O" Then
                    Dim product As New MyItem()
                    product.Title = dms.Data("Jobcard", 5, n, 0)
                    ' The 1-based line position is the value sent back as the new order.
                    product.OriginalRequestNo = n
                    Jobs.Add(product)
                End If
            Next
            GridControl1.DataSource = Jobs
            TileView1.Columns.Clear()
            Dim ColumnItem1 As GridColumn
            ColumnItem1 = TileView1.Columns.AddVisible("Title")

            Dim ColumnItem3 As GridColumn
            ColumnItem3 = TileView1.Columns.AddVisible("Description")

            Dim ColumnItem2 As GridColumn
            ColumnItem2 = TileView1.Columns.AddVisible("OriginalRequestNo")
            'Visual Options
            TileView1.OptionsTiles.ItemSize = New Size(200, 60)
            TileView1.OptionsTiles.RowCount = 0
            TileView1.OptionsDragDrop.AllowDrag = True
            TileView1.OptionsTiles.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Top
            TileView1.OptionsTiles.ColumnCount = 1
            TileView1.OptionsTiles.Orientation = Orientation.Vertical

            TileView1.TileTemplate.Clear()
            Dim tile As TileViewItemElement = New TileViewItemElement()
            tile.Column = ColumnItem1
            tile.Text = "{Title}"
            tile.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
            TileView1.TileTemplate.Add(tile)

            Dim tile2 As TileViewItemElement = New TileViewItemElement()
            tile2.Column = ColumnItem2
            tile2.Text = "Request: {OriginalRequestNo}"
            tile2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
            TileView1.TileTemplate.Add(tile2)

        Catch ex As Exception
            WriteDiagnostics("frmReorderJoblines_Load - Error: " & ex.Message, Nothing)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Save new order
    ''' </summary>
    ''' <param name="sender">The source of the event</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data</param>
    Private Sub BtnApply_Click(sender As Object, e As EventArgs) Handles BtnApply.Click
        dms.createrecordonly("TempJobCard")
        dms.record("TempJobCard") = dms.record("Jobcard")
        Dim Jobs As List(Of MyItem) = GridControl1.DataSource
        dms.CreateRecordOnly("Temp")
        Dim A As Boolean = False
        Dim y As Integer = 0
        For n As Integer = 1 To JobCount
            If dms.Data("Jobcard", 7, n, 0) = "O" Then
                dms.data("Temp", 1, n, 0) = CStr(n)
            Else
                ' Assumes the list holds exactly one item per non-"O" line, as built in Load. Any
                ' other count misaligns y or indexes past the list end.
                Dim z As Integer = Jobs(y).OriginalRequestNo
                y += 1
                If z <> n Then A = True
                dms.data("Temp", 1, n, 0) = CStr(z)
            End If
        Next
        ' Field 2 of Temp carries the jobcard record alongside the new order.
        dms.data("Temp", 2, 0, 0) = dms.record("Jobcard").StringVal
        ' The back-end routine runs only when at least one position changed. Otherwise the form
        ' closes without an OK result.
        If A Then
            dms.callprog("REORDER.JOBLINES", dms.record("Temp"))
            DialogResult = DialogResult.OK
        End If
        Me.Close()
    End Sub
End Class
''' <summary>
''' Represents one jobline object, from the grid
''' </summary>
Public Class MyItem
    Public Property Title As String
    Public Property Description As String
    Public Property OriginalRequestNo As Integer
End Class
