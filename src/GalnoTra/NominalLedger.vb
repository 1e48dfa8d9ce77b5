' Opens the Cutol mapping, Cutol export, Alison export and nominal ledger report forms as modal
' dialogs. Any exception message goes to the diagnostics log instead of reaching the caller. It
' also holds shared lookup tables that turn a 1-based column number into header text for the TB
' layout and the transaction layout, each paired with a count function. Each count function
' returns the highest number its matching description function handles. A loop from 1 to the count
' therefore yields text for every column, and any number outside that range gets an empty string.
Imports DorleVo
Public Class NominalLedger

    ''' <summary>
    ''' Writes one line of the form "date - time : text" to the file returned by
    ''' clsDmsData.LogFile(), using the local short date and time formats. The line is appended only
    ''' when that file already exists; this method never creates it, so nothing is logged until the
    ''' file is present. Any exception while checking or writing is caught and dropped, so a logging
    ''' failure cannot escape from the Catch blocks of the dialog methods that call it.
    ''' </summary>
    Private Sub AppendDiagnostics(Text As String, Optional NavEx As DorleVo.DmsNavigatorException = Nothing)
        Try
            If System.IO.File.Exists(clsDmsData.LogFile()) = True Then
                ' File.AppendText opens the file for appending, and the Using block closes the
                ' writer even if WriteLine throws, so the file handle is not left open between
                ' calls.
                Using w As System.IO.StreamWriter = System.IO.File.AppendText(clsDmsData.LogFile())
                    w.WriteLine(Date.Now.ToShortDateString() & " - " & Date.Now.ToShortTimeString() & " : " & Text)
                End Using
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Bring up the Cutol mapping form
    ''' </summary>
    Public Sub MapCutol()
        Try
            Dim frm As New frmMapCutol()
            frm.ShowDialog()
            ' A form shown with ShowDialog is only hidden when the user closes it, not disposed,
            ' so Dispose releases it here once the blocking modal call has returned.
            frm.Dispose()
        Catch ex As Exception
            ' Only ex.Message is logged, prefixed with the class and method name so entries from
            ' the different entry points can be told apart in the shared log.
            AppendDiagnostics("GalnoTra.NominalLedger.MapCutol() - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Bring up the NomianlLedger Report Writer for Export Cutol Task
    ''' </summary>
    Public Sub ExportCutol()
        Try
            Dim frm As New frmCutolExport()
            frm.ShowDialog()
            ' Same modal pattern as MapCutol: construct, block in ShowDialog, then dispose; the
            ' caller resumes only after the export form is closed.
            frm.Dispose()
        Catch ex As Exception
            AppendDiagnostics("GalnoTra.NominalLedger.ExportCutol() - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Bring up the NomianlLedger Report Writer for Export Alison
    ''' </summary>
    Public Sub ExportAlison()
        Try
            Dim frm As New frmAlisonExport()
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            AppendDiagnostics("GalnoTra.NominalLedger.ExportAlison() - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Bring up the New Nominal Ledger Report Writer
    ''' </summary>
    Public Sub ShowNominalLedger()
        Try
            ' As with the other entry points, failures while building or showing the form are
            ' logged rather than rethrown, so callers get no signal that the form did not appear.
            Dim frm As New frmNominalLedger()
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            AppendDiagnostics("GalnoTra.NominalLedger.NominalLedger() - Error: " & ex.Message)
        End Try
    End Sub

''' <summary>
''' Returns the Text description of the column.
''' </summary>
''' <param name="ColumnNo"></param>
''' <returns></returns>
''' <remarks></remarks>
Public Shared Function getTBColumnDescription(ByVal ColumnNo As Integer) As String
    ' Starting from an empty string means any number without a Case, such as 0, a negative number
    ' or 76 and above, returns String.Empty rather than Nothing.
    getTBColumnDescription = String.Empty
    ' Columns 1 to 27 match the transaction layout's columns 1 to 27 one for one, apart from
    ' column 1, which is the short nominal code here and the full one there.
    Select Case ColumnNo
        Case 1
            getTBColumnDescription = "SHORT NOMINAL CODE"
        Case 2
            getTBColumnDescription = "COMPANY CODE"
        Case 3
            getTBColumnDescription = "LOCATION NO"
        Case 4
            getTBColumnDescription = "LOCATION (DESCRIPTION)"
        Case 5
            getTBColumnDescription = "DEPARTMENT NO"
        Case 6
            getTBColumnDescription = "DEPARTMENT (DESCRIPTION)"
        Case 7
            getTBColumnDescription = "NOMINAL TYPE CODE"
        Case 8
            getTBColumnDescription = "NOMINAL TYPE (DESCRIPTION)"
        Case 9
            getTBColumnDescription = "NOMINAL CODE"
        Case 10
            getTBColumnDescription = "NOMINAL DESCRIPTION"
        Case 11
            getTBColumnDescription = "CUSTOMER CATEGORY"
        Case 12
            getTBColumnDescription = "CUSTOMER CATEGORY DESC."
        Case 13
            getTBColumnDescription = "FRANCHISE NO"
        Case 14
            getTBColumnDescription = "FRANCHISE (DESC)"
        Case 15
            getTBColumnDescription = "DISCOUNT CODE"
        Case 16
            getTBColumnDescription = "PARTS MFR. GROUP"
        Case 17
            getTBColumnDescription = "PARTS DLR. GROUP"
        Case 18
            getTBColumnDescription = "JOB TYPE NO"
        Case 19
            getTBColumnDescription = "JOB TYPE (DESC)"
        Case 20
            getTBColumnDescription = "MAKE"
        Case 21
            getTBColumnDescription = "MODEL"
        Case 22
            getTBColumnDescription = "DERIVATIVE"
        Case 23
            getTBColumnDescription = "ENGINE SIZE"
        Case 24
            getTBColumnDescription = "ENGINE TYPE"
        Case 25
            getTBColumnDescription = "TRANSMISSION"
        Case 26
            getTBColumnDescription = "BODY STYLE"
        Case 27
            getTBColumnDescription = "MODEL YEAR"
        Case 28
            ' Columns 28 to 39 come in groups of three (year to date, current month, forward year
            ' to date) for value, quantity, budget value and budget quantity, in that order; for
            ' example 34, 35 and 36 are the budget value group.
            getTBColumnDescription = "YEAR TO DATE VALUE"
        Case 29
            getTBColumnDescription = "CURRENT MONTH VALUE"
        Case 30
            getTBColumnDescription = "FORWARD YTD VALUE"
        Case 31
            getTBColumnDescription = "YTD QTY"
        Case 32
            getTBColumnDescription = "CURRENT MONTH QTY"
        Case 33
            getTBColumnDescription = "FORWARD YTD QTY"
        Case 34
            getTBColumnDescription = "YTD BUDGET VALUE"
        Case 35
            getTBColumnDescription = "CURRENT MONTH BUDGET VALUE"
        Case 36
            getTBColumnDescription = "FORWARD YTD BUDGET VALUE"
        Case 37
            getTBColumnDescription = "YTD BUDGET QTY"
        Case 38
            getTBColumnDescription = "CURRENT MONTH BUDGET QTY"
        Case 39
            getTBColumnDescription = "FORWARD YTD BUDGET QTY"
        Case 40
            ' From column 40 on, headers are in mixed case instead of capitals, so any caller
            ' comparing header text has to match the exact case returned.
            getTBColumnDescription = "Detailed Nominal Code"
        Case 41
            getTBColumnDescription = "Analysis Description"
        Case 42
            getTBColumnDescription = "Composite Code"
        Case 43
            ' Columns 43 to 54 are the twelve "Mth" headers, so month n is column 42 + n; for
            ' example month 7 is column 49, "Mth 7".
            getTBColumnDescription = "Mth 1"
        Case 44
            getTBColumnDescription = "Mth 2"
        Case 45
            getTBColumnDescription = "Mth 3"
        Case 46
            getTBColumnDescription = "Mth 4"
        Case 47
            getTBColumnDescription = "Mth 5"
        Case 48
            getTBColumnDescription = "Mth 6"
        Case 49
            getTBColumnDescription = "Mth 7"
        Case 50
            getTBColumnDescription = "Mth 8"
        Case 51
            getTBColumnDescription = "Mth 9"
        Case 52
            getTBColumnDescription = "Mth 10"
        Case 53
            getTBColumnDescription = "Mth 11"
        Case 54
            getTBColumnDescription = "Mth 12"
        Case 55
            ' Columns 55 to 63 stand alone rather than forming a monthly run; 60 to 63 list Month
            ' db, Month Cr, YTD Cr and YTD Db, so the month pair and the year pair are not in the
            ' same order.
            getTBColumnDescription = "B/Fwd"
        Case 56
            getTBColumnDescription = "LYTD"
        Case 57
            getTBColumnDescription = "LYTD Month"
        Case 58
            getTBColumnDescription = "LYTD Qty"
        Case 59
            getTBColumnDescription = "LY Qty"
        Case 60
            getTBColumnDescription = "Month db"
        Case 61
            getTBColumnDescription = "Month Cr"
        Case 62
            getTBColumnDescription = "YTD Cr"
        Case 63
            getTBColumnDescription = "YTD Db"
        Case 64
            ' Columns 64 to 75 are the twelve "Qty" headers, so quantity n is column 63 + n; for
            ' example "Qty 12" is column 75, the last one getTBColumnCount reports.
            getTBColumnDescription = "Qty 1"
        Case 65
            getTBColumnDescription = "Qty 2"
        Case 66
            getTBColumnDescription = "Qty 3"
        Case 67
            getTBColumnDescription = "Qty 4"
        Case 68
            getTBColumnDescription = "Qty 5"
        Case 69
            getTBColumnDescription = "Qty 6"
        Case 70
            getTBColumnDescription = "Qty 7"
        Case 71
            getTBColumnDescription = "Qty 8"
        Case 72
            getTBColumnDescription = "Qty 9"
        Case 73
            getTBColumnDescription = "Qty 10"
        Case 74
            getTBColumnDescription = "Qty 11"
        Case 75
            getTBColumnDescription = "Qty 12"
    End Select
End Function
''' <summary>
''' Returns the number of columns available for the corresponding report
''' </summary>
''' <returns></returns>
''' <remarks></remarks>
    Public Shared Function getTBColumnCount() As Integer
        ' Equals the highest Case in getTBColumnDescription. Adding a column means extending the
        ' Select and raising this value together, or a 1-to-count loop never reaches the new
        ' column.
        getTBColumnCount = 75
    End Function

    ''' <summary>
    ''' Returns the Text description of the column.
    ''' </summary>
    ''' <param name="ColumnNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function getTransactionReportColumnDescription(ByVal ColumnNo As Integer) As String
        ' Same empty default as the TB lookup: numbers outside 1 to 48 give String.Empty.
        getTransactionReportColumnDescription = String.Empty
        Select Case ColumnNo
            Case 1
                getTransactionReportColumnDescription = "FULL NOMINAL CODE"
            Case 2
                getTransactionReportColumnDescription = "COMPANY CODE"
            Case 3
                getTransactionReportColumnDescription = "LOCATION NO"
            Case 4
                getTransactionReportColumnDescription = "LOCATION (DESCRIPTION)"
            Case 5
                getTransactionReportColumnDescription = "DEPARTMENT NO"
            Case 6
                getTransactionReportColumnDescription = "DEPARTMENT (DESCRIPTION)"
            Case 7
                getTransactionReportColumnDescription = "NOMINAL TYPE CODE"
            Case 8
                getTransactionReportColumnDescription = "NOMINAL TYPE (DESCRIPTION)"
            Case 9
                getTransactionReportColumnDescription = "NOMINAL CODE"
            Case 10
                getTransactionReportColumnDescription = "NOMINAL DESCRIPTION"
            Case 11
                getTransactionReportColumnDescription = "CUSTOMER CATEGORY"
            Case 12
                getTransactionReportColumnDescription = "CUSTOMER CATEGORY DESC."
            Case 13
                getTransactionReportColumnDescription = "FRANCHISE NO"
            Case 14
                getTransactionReportColumnDescription = "FRANCHISE (DESC)"
            Case 15
                getTransactionReportColumnDescription = "DISCOUNT CODE"
            Case 16
                getTransactionReportColumnDescription = "PARTS MFR. GROUP"
            Case 17
                getTransactionReportColumnDescription = "PARTS DLR. GROUP"
            Case 18
                getTransactionReportColumnDescription = "JOB TYPE NO"
            Case 19
                getTransactionReportColumnDescription = "JOB TYPE (DESC)"
            Case 20
                getTransactionReportColumnDescription = "MAKE"
            Case 21
                getTransactionReportColumnDescription = "MODEL"
            Case 22
                getTransactionReportColumnDescription = "DERIVATIVE"
            Case 23
                getTransactionReportColumnDescription = "ENGINE SIZE"
            Case 24
                getTransactionReportColumnDescription = "ENGINE TYPE"
            Case 25
                getTransactionReportColumnDescription = "TRANSMISSION"
            Case 26
                getTransactionReportColumnDescription = "BODY STYLE"
            Case 27
                getTransactionReportColumnDescription = "MODEL YEAR"
            Case 28
                ' From column 28 the transaction layout diverges from the TB layout, with
                ' per-transaction fields such as amount, quantity, source and references.
                getTransactionReportColumnDescription = "TRANSACTION AMOUNT"
            Case 29
                getTransactionReportColumnDescription = "TRANSACTION QTY"
            Case 30
                getTransactionReportColumnDescription = "TRANSACTION SOURCE"
            Case 31
                getTransactionReportColumnDescription = "BATCH NO"
            Case 32
                getTransactionReportColumnDescription = "INVOICE NO"
            Case 33
                getTransactionReportColumnDescription = "ACCOUNT NO"
            Case 34
                getTransactionReportColumnDescription = "REFERENCE"
            Case 35
                getTransactionReportColumnDescription = "STAFF NO"
            Case 36
                getTransactionReportColumnDescription = "STAFF (NAME)"
            Case 37
                getTransactionReportColumnDescription = "CHEQUE NO"
            Case 38
                getTransactionReportColumnDescription = "TRANSACTION DATE"
            Case 39
                getTransactionReportColumnDescription = "STOCK NO"
            Case 40
                ' Mixed-case headers start at column 40 here too; column 41 repeats column 1's
                ' wording in different case.
                getTransactionReportColumnDescription = "Goods In No"
            Case 41
                getTransactionReportColumnDescription = "Full Nominal Code"
            Case 42
                getTransactionReportColumnDescription = "Job No"
            Case 43
                getTransactionReportColumnDescription = "Bank Statement Ref"
            Case 44
                getTransactionReportColumnDescription = "Bank Statement Date"
            Case 45
                getTransactionReportColumnDescription = "Posting Date"
            Case 46
                getTransactionReportColumnDescription = "Linking Ref"
            Case 47
                getTransactionReportColumnDescription = "SL Account Name"
            Case 48
                getTransactionReportColumnDescription = "Pl Account Name"
        End Select
    End Function

    ''' <summary>
    ''' Returns the number of columns available for the corresponding report
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function getTransactionReportColumnCount() As Integer
        ' Kept equal to the highest Case in getTransactionReportColumnDescription, 48, so both
        ' must change together.
        getTransactionReportColumnCount = 48
    End Function


End Class
