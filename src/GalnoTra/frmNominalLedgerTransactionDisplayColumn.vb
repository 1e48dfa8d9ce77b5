''' <summary>
''' Lets the user pick a transaction report column from a one-column table and, unless SortedOnly is
''' set, fill in two further values, then hands the choice back through read-only properties. On
''' load the table gets one row per column description from NominalLedger. Clicking a row stores the
''' row number and its description in the shared dms.data "Column" slots 1 and 4. OK closes the form
''' with DialogResult.OK only when the required slots are non-empty. ColumnNo, Justification and
''' DataWidth then read slots 1 to 3 back for the caller.
''' </summary>
Public Class frmNominalLedgerTransactionDisplayColumn
    Inherits TalvoTia.frmDmsBase

    Private _SortedOnly As Boolean = False
    ''' <summary>
    ''' Setting this hides or shows the two labels and two input controls together, and btnOk_Click
    ''' also reads the flag to decide which slots it requires.
    ''' </summary>
    Public Property SortedOnly() As Boolean
        Get
            Return _SortedOnly
        End Get
        Set(ByVal value As Boolean)
            _SortedOnly = value
            If _SortedOnly = True Then
                Me.Label2.Visible = False
                Me.Label3.Visible = False
                Me.DmsTextBox1.Visible = False
                Me.DmsLookup1.Visible = False
            Else
                Me.Label2.Visible = True
                Me.Label3.Visible = True
                Me.DmsTextBox1.Visible = True
                Me.DmsLookup1.Visible = True
            End If
        End Set
    End Property


    Private Sub frmNominalLedgerTrialBalanceDisplayColumn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With Me.DmsTable1
                Dim i As Integer
                .ClearTable()

                .Cols = 1
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200

                Dim nTransactionReportColumnCount As Integer = NominalLedger.getTransactionReportColumnCount()
                ' Rows are added in column order 1 to the count, so a row's number matches the
                ' column index that RowClick passes back.
                For i = 1 To nTransactionReportColumnCount
                    .AddRow(New String() {NominalLedger.getTransactionReportColumnDescription(i)}, False, False)
                Next i
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedgerTransactionDisplayColumn_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick

        Try
            ' Row number becomes the column number: clicking the third row stores "3" here and the
            ' description of column 3 in slot 4.
            dms.data("Column", 1, 0, 0) = CType(RowNo, String)

            dms.data("Column", 4, 0, 0) = NominalLedger.getTransactionReportColumnDescription(RowNo)
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedgerTransactionDisplayColumn.DmsTable1_RowClick() - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        Try
            Dim nAllDataFilledIn As Boolean

            If Me._SortedOnly = True Then
                If dms.data("Column", 1, 0, 0) <> "" Then
                    nAllDataFilledIn = True
                End If
            Else
                ' Uses non-short-circuit And, so all three slots are read even when the first is
                ' empty.
                If dms.data("Column", 1, 0, 0) <> "" And
                       dms.data("Column", 2, 0, 0) <> "" And
                       dms.data("Column", 3, 0, 0) <> "" Then
                    nAllDataFilledIn = True
                End If
            End If

            ' When a required slot is empty the handler does nothing, and the dialog stays open
            ' with no message.
            If nAllDataFilledIn = True Then
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedgerTransactionDisplayColumn.btnOk_Click() - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Try
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedgerTransactionDisplayColumn.btnCancel_Click() - Error: " & ex.Message, Nothing)
        Finally
            ' Runs in Finally, so the form closes even if setting DialogResult throws.
            Me.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Returns slot 1, the chosen row number as text, or whatever the slot held if no row was
    ''' clicked.
    ''' </summary>
    Public ReadOnly Property ColumnNo() As String
        Get
            Return dms.data("Column", 1, 0, 0)
        End Get
    End Property
    Public ReadOnly Property Justification() As String
        Get
            Return dms.data("Column", 2, 0, 0)
        End Get
    End Property
    Public ReadOnly Property DataWidth() As String
        Get
            Return dms.data("Column", 3, 0, 0)
        End Get
    End Property

End Class
