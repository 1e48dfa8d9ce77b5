''' <summary>
''' Lets the user pick one trial balance column from a table that lists every column description
''' supplied by NominalLedger. Picking a row stores the column number and description in slots 1 and
''' 4 of the shared dms.data "Column" entry, and ColumnNo reads slot 1 back for the caller. A single
''' row click only records the choice. The RowSelected event records the choice and also closes the
''' dialog with OK. The OK button closes only once a column number has been stored. SortedOnly shows
''' or hides two labels, a text box and a lookup.
''' </summary>
Public Class frmNominalLedgerTrialBalanceDisplayColumn
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Defaults to False, so all four optional controls start out visible.
    ''' </summary>
    Private _SortedOnly As Boolean = False

    Public Property SortedOnly() As Boolean
        Get
            Return _SortedOnly
        End Get
        Set(ByVal Value As Boolean)
            _SortedOnly = Value
            ' The setter only changes visibility, so setting it back to False shows the controls
            ' again.
            If _SortedOnly = True Then
                Label2.Visible = False
                Label3.Visible = False
                DmsTextBox1.Visible = False
                DmsLookup1.Visible = False
            Else
                Label2.Visible = True
                Label3.Visible = True
                DmsTextBox1.Visible = True
                DmsLookup1.Visible = True
            End If
        End Set
    End Property

    Private Sub frmNominalLedgerTrialBalanceDisplayColumn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            With DmsTable1
                .ClearTable()
                ' Rows are added in column order from 1 to Columns, and the row handlers pass
                ' RowNo straight to getTBColumnDescription as a column number.
                .Cols = 1
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200
                Dim Columns As Integer = NominalLedger.getTBColumnCount()


                Dim Index As Integer
                ' If the count is zero or negative, the loop does not run and the table stays
                ' empty.
                For Index = 1 To Columns
                    .AddRow(New String() {NominalLedger.getTBColumnDescription(Index)}, False, False)
                Next
            End With

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerTrialBalanceDisplayColumn_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        Try
            ' Slot 1 holds the column number as text, for example "3" for the third row, and slot
            ' 4 holds that column's description.
            dms.data("Column", 1, 0, 0) = CStr(RowNo)
            dms.data("Column", 4, 0, 0) = CStr(NominalLedger.getTBColumnDescription(RowNo))
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerTrialBalanceDisplayColumn.DmsTable1_RowClick() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try

            Dim Ok As Boolean
            ' In either branch, Ok becomes True only when slot 1 is non-empty; otherwise the form
            ' stays open.
            If _SortedOnly = True Then
                If (dms.data("Column", 1, 0, 0) <> "") Then
                    Ok = True
                End If
            Else
                If (dms.data("Column", 1, 0, 0) <> "") Then
                    Ok = True
                End If
            End If

            If Ok = True Then
                DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerTrialBalanceDisplayColumn.btnOk_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Slot 1 is left as it is, so ColumnNo still returns any earlier choice.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Public ReadOnly Property ColumnNo() As String
        Get
            Return dms.data("Column", 1, 0, 0)
        End Get
    End Property

    ''' <summary>
    ''' Returns the same value whichever column is chosen.
    ''' </summary>
    Public ReadOnly Property Justification() As String
        Get
            Return "L"
        End Get
    End Property

    Public ReadOnly Property DataWidth() As String
        Get
            Return "10"
        End Get
    End Property

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            dms.data("Column", 1, 0, 0) = CStr(RowNo)
            dms.data("Column", 4, 0, 0) = CStr(NominalLedger.getTBColumnDescription(RowNo))
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerTrialBalanceDisplayColumn.DmsTable1_RowClick() - Error: " & ex.Message, Nothing)
        End Try
        ' Runs outside the Try, so the dialog closes with OK even when recording the row failed.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
