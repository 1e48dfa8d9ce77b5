' Edits a list of non-productive codes held in the "Data" record as five parallel fields
' (description, payable flag, pay type, deduction, clock authorisation) that share one row index.
' Load reads the record and builds the grid. Add and edit go through the frmNonProductiveCode
' dialog, and delete removes one index from all five fields; each then rebuilds the grid. A row
' click stores the chosen index in _CurrentLine for the delete button, and Close writes the record
' back.
Imports System.Windows.Forms
Imports DorleVo
Public Class frmNonProductiveSetup
    ''' <summary>
    ''' Grid row last clicked; set by DmsTable1_RowClick and used as the index that
    ''' btnDeleteLine_Click removes.
    ''' </summary>
    Dim _CurrentLine As Integer
    Private Sub frmNonProductiveSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The record is read with a lock before PopulateTable, because the grid is built entirely
        ' from this record's fields.
        dms.CreateRecord("Data", "PROFILE.TABLES", "NON.PRODUCTIVE.CODES", clsDmsData.ReadAction.Lock)
        PopulateTable()
    End Sub

    Private Sub PopulateTable()
        Try
            With DmsTable1
                .ClearTable()
                .Cols = 5
                .ColHeaderDesc(1) = "Non Productive List"
                .ColWidth(1) = 100
                .ColHeaderDesc(2) = "Payable?"
                .ColWidth(2) = 60
                .ColHeaderDesc(3) = "Pay Type"
                .ColWidth(3) = 60
                .ColHeaderDesc(4) = "Deducted against"
                .ColWidth(4) = 60
                .ColHeaderDesc(5) = "auth to clock?"
                .ColWidth(5) = 60
                .ResizeTable()
                Dim I As Integer
                Dim payable As String
                Dim authtoclock As String

                ' The count of field 1 sets the number of rows; fields 2 to 5 are read at the same
                ' index.
                For I = 1 To dms.DCount("Data", 1)

                    ' Only a stored "1" shows "yes"; any other value, including an empty one,
                    ' shows "no".
                    If dms.data("Data", 2, I) = "1" Then
                        payable = "yes"
                    Else
                        payable = "no"
                    End If

                    If dms.data("Data", 5, I) = "1" Then
                        authtoclock = "yes"
                    Else
                        authtoclock = "no"
                    End If


                    ' Pay type and deduction are shown as stored; only the two flags are turned
                    ' into yes or no.
                    .AddRow(New String() {dms.data("Data", 1, I), payable, dms.data("Data", 3, I), dms.data("Data", 4, I), authtoclock})

                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmNonProductiveSetup.vb_PopulateTable - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' The record is written before the form closes, so edits made on this form are saved
            ' by this button.
            dms.WriteRecord("Data")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmNonProductiveSetup.vb_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' The limit is checked on the count of field 1: with 10 entries the add is refused,
            ' with 9 the new entry becomes index 10.
            If dms.DCount("Data", 1) >= 10 Then
                clsDmsData.DmsMsgbox("Only 10 Non Productive Types available!", MsgBoxStyle.Exclamation, "Maximum No of Non productive Codes")
                Exit Sub
            End If
            Dim Pm As New frmNonProductiveCode
            ' A dialog closed without OK adds nothing.
            If Pm.ShowDialog() <> DialogResult.OK Then Pm.Dispose() : Exit Sub
            Dim I As Integer
            ' The new entry goes one past field 1's count, and all five fields are written at that
            ' same index to keep them aligned.
            I = dms.DCount("Data", 1) + 1
            dms.data("Data", 1, I) = Pm.Description
            dms.data("Data", 2, I) = Pm.Payable
            dms.data("Data", 3, I) = Pm.PayType
            dms.data("Data", 4, I) = Pm.PayDeduction
            dms.data("Data", 5, I) = Pm.Auth

            Try
                Pm.Dispose()
                Pm = Nothing
            Catch
            End Try
            ' Rebuilds the grid so the new row appears at the bottom.
            PopulateTable()
        Catch ex As Exception
            WriteDiagnostics("frmNonProductiveSetup.vb_btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        Try
            _CurrentLine = RowNo
            btnDeleteLine.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmNonProductiveSetup.vb_DmsTable1_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDeleteLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteLine.Click
        Try
            ' All five fields are removed at the same index so the remaining rows stay aligned
            ' across fields.
            For A As Integer = 1 To 5
                dms.Delete("Data", A, _CurrentLine, 0)
            Next
            ' Stays disabled until another row click sets _CurrentLine again.
            btnDeleteLine.Enabled = False
            PopulateTable()
        Catch ex As Exception
            WriteDiagnostics("frmNonProductiveSetup.vb_btnDeleteLine_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            ' The dialog is filled with the selected row's five values before it is shown.
            Dim Pm As New frmNonProductiveCode
            Pm.Description = dms.data("Data", 1, RowNo)
            Pm.Payable = dms.data("Data", 2, RowNo)
            Pm.PayType = dms.data("Data", 3, RowNo)
            Pm.PayDeduction = dms.data("Data", 4, RowNo)
            Pm.Auth = dms.data("Data", 5, RowNo)
            Pm.ShowDialog()
            ' Values are copied back from the dialog whatever button closed it, then the grid is
            ' rebuilt.
            dms.data("Data", 1, RowNo) = Pm.Description
            dms.data("Data", 2, RowNo) = Pm.Payable
            dms.data("Data", 3, RowNo) = Pm.PayType
            dms.data("Data", 4, RowNo) = Pm.PayDeduction
            dms.data("Data", 5, RowNo) = Pm.Auth
            Try
                Pm.Dispose()
                Pm = Nothing
            Catch
            End Try
            PopulateTable()
        Catch ex As Exception
            WriteDiagnostics("frmNonProductiveSetup.vb_DmsTable1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub
End Class
