''' <summary>
''' Lets the user pick the FGA code to map a navigator value to, from a table built out of the
''' caller's RawData. The caller sets NavigatorValue, FgaValue and RawData before showing the form,
''' then reads FgaValue and Saved after it closes. Load turns RawData into a record, and
''' LoadFgaValues fills the table from it. Clicking a row updates FgaValue, while selecting a row or
''' pressing DmsButton2 also sets Saved and closes.
''' </summary>
Public Class frmFiatMapsEdit

#Region "Members"
    Public NavigatorValue As String
    Public FgaValue As String
    Public RawData() As String
    Public Saved As Boolean = False

#End Region
#Region "Constructors"

    Private Sub frmFiatMapsEdit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        pnlInner.BackColor = Color.White
        pnlOuter.BackColor = Color.RoyalBlue

        lbltype.Text = NavigatorValue
        ' RawData is joined into one record so that fields 5 (codes) and 6 (descriptions) can be
        ' read by index in LoadFgaValues, which must run after this.
        dms.CreateRecordOnly("data")
        dms.record("data").StringVal = String.Join(DorleVo.clsDmsData.AM, RawData)

        LoadFgaValues()
    End Sub

#End Region
#Region "Select Form Button"
    ''' <summary>
    ''' Saved stays False here, so FgaValue is not marked as confirmed even if a row click changed
    ''' it.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub
#End Region
#Region "Load Data"
    Private Sub LoadFgaValues()
        Try
            With Me.tblMapTo
                .ColHeaderDesc(1) = "FGA Code"
                .ColHeaderDesc(2) = "Description"
                .ColWidth(1) = 90
                .ColWidth(2) = 300

                ' Load data from data,5 (FGA codes) starting at index 1 to the table
                Dim FG As Integer = dms.Dcount("data", 5, 0)
                For i As Integer = 1 To FG
                    tblMapTo.AddRow(New String() {dms.Data("data", 5, i, 0), dms.Data("data", 6, i, 0)}, False, False)
                    ' Rows are added in loop order, so i is passed as the row to highlight when it
                    ' matches the caller's current code.
                    If dms.Data("data", 5, i, 0).Equals(FgaValue) Then
                        tblMapTo.HighlightRow(i)
                    End If
                Next

                ' A "0"/"None" row always goes last so the mapping can be cleared; if the count is
                ' zero it is the only row.
                tblMapTo.AddRow(New String() {"0", "None"}, False, False)
            End With
        Catch ex As Exception
            WriteDiagnostics("Error loading FGA values: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "Control Events"
    Private Sub tblMapTo_RowSelected(RowNo As Integer) Handles tblMapTo.RowSelected
        Try
            FgaValue = tblMapTo.Data(RowNo, 1, 1)
            Saved = True
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmFiatMapsEdit_tblMapTo_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' A click only records the code without closing; DmsButton2 then confirms it with Saved.
    ''' </summary>
    Private Sub tblMapTo_RowClick(RowNo As Integer) Handles tblMapTo.RowClick
        Try
            FgaValue = tblMapTo.Data(RowNo, 1, 1)
        Catch ex As Exception
            WriteDiagnostics("frmFiatMapsEdit_tblMapTo_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region
    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Try
            Saved = True
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmFiatMapsEdit_DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
