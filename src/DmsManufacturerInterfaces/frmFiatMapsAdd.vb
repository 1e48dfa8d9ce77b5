' Lets the user map a navigator value to an FGA code chosen from a table. On load the
' caller-supplied RawData is joined into a "data" record, whose fields 5 and 6 fill the table's
' code and description columns. The row whose code matches the incoming FgaValue is highlighted,
' and a "None" row is added. Selecting or clicking a row updates FgaValue. Save stores the
' "newitem" entry in NavigatorValue and sets Saved, so the caller reads these public fields after
' the form closes.
Imports DorleVo

Public Class frmFiatMapsAdd
    Public NavigatorValue As String
    Public FgaValue As String
    Public RawData As String()
    ''' <summary>
    ''' Stays False on cancel or a failed save check.
    ''' </summary>
    Public Saved As Boolean = False

    Private Sub frmFiatMapsAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            dms.CreateRecordOnly("data")
            ' Joining with AM rebuilds the record so its fields can be read by index below.
            dms.record("data").StringVal = String.Join(clsDmsData.AM, RawData)

            LoadFgaValues()
        Catch ex As Exception
            WriteDiagnostics("frmFiatMapsAdd_frmFiatMapsAdd_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub LoadFgaValues()
        Try
            'Setup table headers
            With tblMapTo
                .ColHeaderDesc(1) = "FGA Code"
                .ColHeaderDesc(2) = "Description"

                .ColWidth(1) = 90
                .ColWidth(2) = 300
            End With

            ' Field 6 is read at the same index as field 5, so descriptions pair with codes by
            ' position.
            Dim rowCount As Integer = dms.Dcount("data", 5, 0)

            For i As Integer = 1 To rowCount
                tblMapTo.AddRow(New String() {dms.data("data", 5, i, 0), dms.data("data", 6, i, 0)}, False, False)

                If (dms.data("data", 5, i, 0).Equals(FgaValue)) Then
                    tblMapTo.HighlightRow(i)
                End If
            Next

            ' Code "0" gives the user an explicit choice for no mapping.
            tblMapTo.AddRow(New String() {"0", "None"}, False, False)
        Catch ex As Exception
            WriteDiagnostics("Error loading FGA values: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Try
            ' An empty entry aborts the save and leaves Saved False.
            If (dms.data("newitem", 1, 0, 0) = String.Empty) Then
                clsDmsData.DmsMsgbox("Please enter a contact type before saving", MsgBoxStyle.Information, "Enter a value")
                Exit Sub
            End If

            Saved = True
            NavigatorValue = dms.data("newitem", 1, 0, 0)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmFiatMapsAdd_DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmFiatMapsAdd_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblMapTo_RowSelected(RowNo As Integer) Handles tblMapTo.RowSelected
        Try
            ' Column 1 holds the code, so picking "None" sets FgaValue to "0".
            FgaValue = tblMapTo.data(RowNo, 1, 1)
        Catch ex As Exception
            WriteDiagnostics("frmFiatMapsAdd_tblMapTo_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblMapTo_RowClick(RowNo As Integer) Handles tblMapTo.RowClick
        Try
            FgaValue = tblMapTo.data(RowNo, 1, 1)
        Catch ex As Exception
            WriteDiagnostics("frmFiatMapsAdd_tblMapTo_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
