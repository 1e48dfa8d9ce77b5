' Imports a depreciation CSV chosen by the user and hands it to the server routine
' DEPRECIATION.IMPORT. The "Data" record is created when the form loads, gets the local path in
' field 2 when the user browses, and gets the server copy's path in field 1 during import, so
' browse must come before import. Import checks that a Date column exists, and each earlier date
' needs a keyword. It then copies the file's bytes to the server folder and awaits the routine,
' which reports back in the "Result" record. Both action buttons are disabled while an import runs
' and re-enabled before each return.
Imports DevExpress.XtraEditors
Imports DorleVo
Imports DorleVo.clsDmsData
Imports Navigator.Core.Common.Helpers
Imports System.Net
Imports System.IO

Public Class frmDepreciationImport

    Private Sub frmDepreciationImport_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The record must exist before browse writes field 2 and import reads it.
        dms.CreateRecordOnly("Data")
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        With OpenFileDialog1
            .Multiselect = False
            .DefaultExt = "csv"
            .ShowHelp = True
            If .ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If
        End With

        ' Only the path is stored here; the file itself is not opened until import.
        dms.data("Data", 2) = OpenFileDialog1.FileName
    End Sub

    Private Sub DmsButton3_Click(sender As Object, e As EventArgs) Handles DmsButton3.Click
        Me.Close()
    End Sub

    Private Async Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        DmsButton2.Enabled = False
        DmsButton3.Enabled = False

        ' An empty field 2 means no file has been chosen yet.
        If dms.data("Data", 2) = "" Then
            DmsButton2.Enabled = True
            DmsButton3.Enabled = True
            Exit Sub
        End If

        Dim rows() As String = Nothing
        Try
            rows = File.ReadAllLines(dms.data("Data", 2))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Failed to import", MessageBoxButtons.OK, MessageBoxIcon.Error)
            DmsButton2.Enabled = True
            DmsButton3.Enabled = True
            Exit Sub
        End Try

        If rows.Length = 0 Then
            Console.WriteLine("CSV file is empty.")
            DmsButton2.Enabled = True
            DmsButton3.Enabled = True
            Exit Sub
        End If

        Dim headers As String = rows(0)
        ' Every comma splits, and IndexOf needs an exact, case-sensitive match, so a header of
        ' "date" or " Date" is not found.
        Dim columns As String() = headers.Split(","c)
        Dim dateIndex As Integer = Array.IndexOf(columns, "Date")

        If dateIndex = -1 Then
            DmsMsgbox("No 'Date' column in file!", MsgBoxStyle.Critical, "Invalid File!")
            DmsButton2.Enabled = True
            DmsButton3.Enabled = True
            Exit Sub
        End If

        ' Field 20 of this company parameter record is the cutoff that each row's date is compared
        ' against.
        dms.createrecord(("NominalBackPost" & dmsuser.CompanyNo), "PARAMETERS", "ACCOUNTING.PERIOD.DATES." & dmsuser.CompanyNo)

        For i As Integer = 1 To rows.Length - 1
            Dim values As String() = rows(i).Split(","c)

            ' Rows with fewer fields than the Date position, such as blank lines, are skipped
            ' without checks.
            If values.Length > dateIndex Then
                Dim dateValue As DateTime
                If DateTime.TryParse(values(dateIndex), dateValue) Then
                    ' Iconv "D" turns the date into an internal day number, so if field 20 holds
                    ' N, a date converting to N passes and one converting to N-1 goes on to the
                    ' keyword check.
                    If CInt(dms.Iconv(dateValue.Date, "D")) >= dms.datanumeric(("NominalBackPost" & dmsuser.CompanyNo), 1, 20) Then
                        Continue For
                    End If
                    ' The authority record is read again for each earlier-dated row, so the
                    ' keyword is asked once per such row, and an empty field 12 lets the row
                    ' through with no prompt.
                    dms.createrecord("NominalBackPostCode", "PARAMETERS", "AUTHORITY.NUMBERS")
                    If dms.data("NominalBackPostCode", 12) = "" Then
                        Continue For
                    End If
                    ' A matching keyword accepts only this row, while a wrong one stops the whole
                    ' import before anything is copied.
                    If dms.InputBox("Keyword", "Enter Keyword to authorise Date - prior to last closed Nominal Ledger Period") = dms.data("NominalBackPostCode", 12) Then
                        Continue For
                    Else
                        DmsMsgbox("Invalid code entered!", MsgBoxStyle.Critical, "Invalid Code!")
                        DmsButton2.Enabled = True
                        DmsButton3.Enabled = True
                        Exit Sub
                    End If
                Else
                    DmsMsgbox("Invalid Date in file!", MsgBoxStyle.Critical, "Invalid Date!")
                    DmsButton2.Enabled = True
                    DmsButton3.Enabled = True
                    Exit Sub
                End If
            End If
        Next

        Dim fs As FileStream = Nothing
        Try
            fs = File.OpenRead(dms.data("Data", 2))
            ' The buffer is sized to the file length, and the whole file is read in one call.
            Dim buff((fs.Length) - 1) As Byte

            fs.Read(buff, 0, fs.Length)

            ' The server file is named after this machine's host name.
            Dim path As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(FolderHelper.ServerImagesDirectory, $"{Dns.GetHostName()}.csv")

            dms.WriteFile(path, buff)
            ' The server path goes in field 1, beside the local path in field 2, because that
            ' record is what the server routine receives.
            dms.data("Data") = path

            fs.Close()
        Catch ex As Exception
            If fs IsNot Nothing Then fs.Close()
            ' Any failure in this block, including the write to the server, is reported as the
            ' file being in use.
            MessageBox.Show("The file you are trying to import is currently in use!", "Failed to import", MessageBoxButtons.OK, MessageBoxIcon.Error)
            DmsButton2.Enabled = True
            DmsButton3.Enabled = True

            Exit Sub
        End Try


        Try
            Await startDepreciation()
        Catch ex As Exception
            WriteDiagnostics($"frmDepreciationImport - Error: {ex.Message}")
            XtraMessageBox.Show($"Error while running depreciation!{vbNewLine}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
            DmsButton2.Enabled = True
            DmsButton3.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' A "1" in field 1 of Result means success, and field 2 holds the message shown in either
    ''' case.
    ''' </summary>
    Async Function startDepreciation() As Task
        dms.CreateRecordOnly("Result")

        With dms
            .record("Result") = Await .CallProgAsync("DEPRECIATION.IMPORT", dms.record("Data"))
        End With

        If dms.data("Result") = "1" Then
            MessageBox.Show(dms.data("Result", 2), "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Error: " & dms.data("Result", 2), "Failed to update!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        DmsButton2.Enabled = True
        DmsButton3.Enabled = True
    End Function
End Class
