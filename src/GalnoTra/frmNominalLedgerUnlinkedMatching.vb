' Lets the user move nominal ledger transactions between an unlinked grid and a linked grid, by
' selecting a row or by drag and drop, and then post the linked set as one link. After every move
' the form re-reads the linked grid's Amount summary, and the Post button is enabled only while
' that total is zero. Retrieve fills both grids from server calls that use the "Data" record. Post
' builds a "Link" record from the linked rows' "#" values plus the user's staff and branch
' numbers, sends it, and reads the reply from "Result".
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports System.Windows.Forms
Imports DorleVo.clsDMSData
Imports DevExpress.XtraEditors
Imports System.Data
Imports DorleVo
Imports DevExpress.XtraPdfViewer

Imports DevExpress.Utils.DragDrop

Imports JalriTo
Imports GalnoTra.frmNominalLedgerTransactionMatching


Public Class frmNominalLedgerUnlinkedMatching
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The grids and BehaviorManager1 only exist once InitializeComponent has run, so drag and
        ' drop is wired up here.
        AddDragDropBehaviour()
    End Sub
    Private Sub AddDragDropBehaviour()
        ' The total is updated automatically so that TotalIsZero reads the current Amount total
        ' right after a drop.
        tblLinked.GridView1.OptionsBehavior.AutoUpdateTotalSummary = True
        Me.BehaviorManager1.Attach(Of DragDropBehavior)(tblLinked.GridView1,
           Sub(behavior As DragDropBehavior)
               behavior.Properties.AllowDrop = True
               behavior.Properties.InsertIndicatorVisible = True
               behavior.Properties.PreviewVisible = True
               ' Although it is named for drag over, the handler is attached to EndDragDrop, so it
               ' runs once a drop has finished.
               AddHandler behavior.EndDragDrop, AddressOf behavior_DragOver
           End Sub
        )
        Me.BehaviorManager1.Attach(Of DragDropBehavior)(tblUnlinked.GridView1,
       Sub(behavior As DragDropBehavior)
           behavior.Properties.AllowDrop = True
           behavior.Properties.InsertIndicatorVisible = True
           behavior.Properties.PreviewVisible = True
           AddHandler behavior.EndDragDrop, AddressOf behavior_DragOver
       End Sub
    )


    End Sub
    Private Sub behavior_DragOver(sender As Object, e As System.EventArgs)
        UpdateTotals()
    End Sub


    Private Sub btnPost_Click(sender As Object, e As EventArgs) Handles btnPost.Click
        Try
            ' The total is checked again here, not only through the button's enabled state.
            If Not TotalIsZero() Then
                clsDmsData.DmsMsgbox("Total must equal 0")
                Exit Sub

            End If
            dms.CreateRecordOnly("Link")


            Dim RowCount As Integer = tblLinked.DataRowCount
            ' Field 1 gets one value per linked row, and value i holds the "#" of grid row i-1, so
            ' three linked rows fill values 1 to 3.
            For i As Integer = 1 To RowCount
                dms.set_Data("Link", 1, i, 0, tblLinked(i - 1, "#"))
            Next

            dms.set_Data("Link", 10, 0, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
            dms.set_Data("Link", 11, 0, 0, TalvoTia.frmDmsBase.dmsuser.BranchNo)
            dms.CreateRecordOnly("Result")
            ' The reply replaces "Result". A "0" in field 1 means the link failed and field 2
            ' holds the message; any other value closes the form.
            dms.set_Record("Result", dms.callProg("WIN.NOMINAL.LINK.TRANSACTIONS", dms.get_Record("Link")))

            If dms.get_Data("Result", 1) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.get_Data("Result", 2), MsgBoxStyle.Exclamation, "Linking Error")
            Else
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra(NominalLedger/Linking Routines)frmNominalLedgerUnlinkedMatching.btnPost_Click() - " &
                        "Error: " & ex.Message)
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Linking Error")
        End Try
    End Sub

    Private Sub frmNominalLedgerUnlinkedMatching_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.dms.CreateRecordOnly("Total")
    End Sub

    Private Sub tbllinked_RowSelected(ByVal rowNo As Integer) Handles tblLinked.RowSelected2
        ' rowNo indexes the default view. The row is imported into a copy of the other grid's
        ' table before it is deleted from the source by the same index.
        Dim row As DataRow = tblLinked.DataSource.ToTable.DefaultView(rowNo).Row
        Dim dt As DataTable = tblUnlinked.DataSource.ToTable
        dt.ImportRow(row)

        tblUnlinked.DataSource = dt.DefaultView

        tblLinked.DataSource.Delete(rowNo)
        RefreshTables()

    End Sub

    Private Sub tblUnLinked_RowSelected(ByVal rowNo As Integer) Handles tblUnlinked.RowSelected2
        Dim row As DataRow = tblUnlinked.DataSource.ToTable.DefaultView(rowNo).Row
        Dim dt As DataTable = tblLinked.DataSource.ToTable
        dt.ImportRow(row)

        tblLinked.DataSource = dt.DefaultView
        ' This mirrors tbllinked_RowSelected in the other direction.
        tblUnlinked.DataSource.Delete(rowNo)
        RefreshTables()

    End Sub

    Private Sub RefreshTables()


        UpdateTotals()
        tblLinked.RefreshView()
        tblUnlinked.RefreshView()
    End Sub
    Private Function TotalIsZero() As Boolean
        Dim Value As Boolean = False
        ' Amounts of 100 and -90 sum to 10, which leaves posting disabled until the total reaches
        ' exactly zero.
        If tblLinked.GridView1.Columns.Item("Amount").SummaryItem.SummaryValue = 0 Then
            Value = True
        End If
        Return Value
    End Function
    Private Sub UpdateTotals()
        Try
            If TotalIsZero() Then
                btnPost.Enabled = True
            Else
                btnPost.Enabled = False
            End If

        Catch ex As Exception
            WriteDiagnostics("GalnoTra(NominalLedger/Linking Routines)frmNominalLedgerUnlinkedMatching.updateTotals() - " &
                            "Error:" & ex.Message)
        End Try
    End Sub

    Private Async Sub btnRetrieve_Click(sender As Object, e As EventArgs) Handles btnRetrieve.Click
        ' The two calls run one after the other with the same "Data" record, starting with the
        ' unlinked grid.
        Await tblUnlinked.PopulateCallAsync("WIN.NOMINAL.TRANSACTIONS.UNLINKED", dms.get_Record("Data"))
        Await tblLinked.PopulateCallAsync("WIN.NOMINAL.TRANSACTIONS.LINKED", dms.get_Record("Data"))

    End Sub

End Class
