' Modal picker that lists road fund licence prices from the RFL.PRICES record in MODEL.DATA and
' reports the chosen row through SelectedLine. The table is filled on load. A row-selected event
' picks the row and closes the form at once, while a row click only remembers the row until btnAdd
' confirms it. SelectedLine stays 0 if the form closes without a choice.
Imports DorleVo.clsDmsData

Friend Class frmRoadFundLicence
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Row from the last click; 0 means none, and btnAdd then ignores the press.
    ''' </summary>
    Private m_currentRow As Integer = 0
    Private LineNo As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub RefreshTable()
        Try
            dms.createrecord("RflPrices", "MODEL.DATA", "RFL.PRICES", ReadAction.ReadForEdit)
            With DmsTable1
                .ClearTable()
                .Cols = 2
                .set_ColHeaderDesc(1, "Description")
                ' The description column takes the table width minus 120, leaving room for the
                ' 100-wide price column.
                .set_ColWidth(1, DmsTable1.Width - 120)
                .set_ColHeaderDesc(2, "Price")
                .set_ColWidth(2, 100)
                .set_ColJustification(2, HorizontalAlignment.Right)
                ' Rows follow field 1's value positions from 1, so a row number indexes the same
                ' entry in other fields. Each row shows fields 1 and 4 joined by a space, then
                ' price field 2; with no entries, no rows are added.
                For loopcount As Integer = 1 To dms.get_Dcount("RflPrices", 1)
                    .AddRow(New String() {dms.get_data("RflPrices", 1, loopcount) & " " & dms.get_data("RflPrices", 4, loopcount) & " ", dms.get_datamr2("RflPrices", 2, loopcount)})
                Next loopcount
            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRoadFundLicence.RefreshTable - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub frmRoadFundLicence_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            RefreshTable()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRoadFundLicence.frmRoadFundLicence_Load - Error: " & ex.Message)
        End Try
    End Sub

    Public ReadOnly Property SelectedLine() As Integer
        Get
            Return LineNo
        End Get
    End Property

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            LineNo = RowNo
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRoadFundLicence.DmsTable1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Closes only after a row has been clicked, passing that row on as the selection.
            If m_currentRow > 0 Then
                LineNo = m_currentRow
                Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRoadFundLicence.btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        Try
            m_currentRow = RowNo
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRoadFundLicence.DmsTable1_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsTable1.Load

    End Sub

End Class
