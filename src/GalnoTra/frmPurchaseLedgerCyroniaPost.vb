' Lets the user allocate a purchase invoice's amount against rows of a goods-in grid report, then
' posts any unallocated remainder to a write-off account when the form is closed. The constructor
' keeps the passed invoice in the "Invoice" record and also assigns it to "OriginalInvoice", which
' Cancel and several close paths assign back. Load fills the grid and hides GI numbers already on
' the original invoice. Row selection, cell changes and search boxes then edit allocation fields
' 15, 16, 17, 21 and 22–24. UpdateTotal turns field 17 into posting fields 11/12 and the remaining
' balance in field 20, and btnClose_Click builds the final posting lines.
Imports System.ComponentModel
Imports DorleVo
Imports Navigator.Core.Common
Imports PrideRel.DynamicArray
Imports System.Windows
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DorleVo.DmsReport
Imports System.Linq

Partial Public Class frmPurchaseLedgerCyroniaPost : Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Department used in the write-off account code; set from the last allocated row, and set to
    ''' "40" in btnClose_Click if still empty.
    ''' </summary>
    Private _WriteOffDept As String
#Region " Controls "

    ''' <summary>
    ''' Branch used in the write-off account code; set from the last allocated row, and set to the
    ''' user's branch in btnClose_Click if still empty.
    ''' </summary>
    Private _WriteOffBranch As String
    Private _RemovalOffset As Integer = 0
    ''' <summary>
    ''' Row filter that hides rows whose GI number is already on the original invoice; empty when
    ''' there are none. Every search filter and ClearSearch build on it.
    ''' </summary>
    Private _ExclusionFilter As String = ""

#End Region

    ''' <summary>
    ''' Returns the working record, so callers can read the posted lines after the form closes.
    ''' </summary>
    Public ReadOnly Property Invoice As PrideRel.DynamicArray
        Get
            Return dms.record("Invoice")
        End Get
    End Property

    Public Sub New(ByVal Invoice As PrideRel.DynamicArray)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        dms.CreateRecordOnly("Invoice")
        dms.record("Invoice") = Invoice
        dms.CreateRecordOnly("OriginalInvoice")
        dms.record("OriginalInvoice") = dms.record("Invoice")
        dms.CreateRecordOnly("tmp")
        ' Key for the report call in Load: the company number joined to field 4 of the invoice.
        dms.data("tmp", 1, 0, 0) = dmsuser.CompanyNo & dms.data("Invoice", 4, 0, 0)
        ' Field 8 becomes the original field 8 less the sum of the original field 12, e.g. 1000 −
        ' (300 + 200) = 500. btnClose_Click puts the original value back at the end.
        dms.data("Invoice", 8, 0, 0) = CStr(CDbl(dms.data("OriginalInvoice", 8, 0, 0)) - dms.sumdata("OriginalInvoice", 12, 0, 0))
        dms.data("Invoice", 11, 0, 0) = ""
        dms.data("Invoice", 12, 0, 0) = ""
        dms.data("Invoice", 13, 0, 0) = ""
        dms.data("Invoice", 14, 0, 0) = ""
        dms.data("Invoice", 15, 0, 0) = ""
        dms.data("Invoice", 16, 0, 0) = ""
        dms.data("Invoice", 17, 0, 0) = ""
        dms.data("Invoice", 21, 0, 0) = ""

    End Sub

#Region " Update "

    ''' <summary>
    ''' Rebuilds posting fields 11/12 from field 17 and recomputes the outstanding balance in field
    ''' 20. Called after every allocation change so the grid totals stay in step.
    ''' </summary>
    Public Sub UpdateTotal()
        Try
            Dim lcount As Integer
            lcount = dms.Dcount("Invoice", 17, 0)
            Dim I As Integer
            For I = 1 To lcount
                ' Each allocated entry gets the same fixed account code, prefixed with the company
                ' number. Field 12 copies the amount, so sum(12) equals the total allocated.
                dms.data("Invoice", 11, I, 0) = dmsuser.CompanyNo & ".0.0.70.8"
                dms.data("Invoice", 12, I, 0) = dms.data("Invoice", 17, I, 0)
            Next

            ' Outstanding balance = field 8 − field 9 − total allocated, e.g. 500 − 0 − 350 = 150.
            ' btnClose_Click checks this value before writing off.
            dms.datanumeric("Invoice", 20, 0, 0) = dms.datanumeric("Invoice", 8, 0, 0) - dms.datanumeric("Invoice", 9, 0, 0) - dms.sumdata("Invoice", 12, 0, 0)

            rptCyronia.CalcTots()

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaPost.UpdateTotal() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region " Controls "

    ''' <summary>
    ''' Removes one allocation by clearing the passed position in every allocation and posting
    ''' field, including the parts detail in 22–24. It then recomputes the totals.
    ''' </summary>
    Private Sub RemoveCyroniaEntry(ByVal VM As Integer)

        Try

            dms.Delete("Invoice", 11, VM, 0)
            dms.Delete("Invoice", 12, VM, 0)
            dms.Delete("Invoice", 13, VM, 0)
            dms.Delete("Invoice", 14, VM, 0)
            dms.Delete("Invoice", 17, VM, 0)
            dms.Delete("Invoice", 15, VM, 0)
            dms.Delete("Invoice", 16, VM, 0)
            dms.Delete("Invoice", 21, VM, 0)
            dms.Delete("Invoice", 22, VM, 0)
            dms.Delete("Invoice", 23, VM, 0)
            dms.Delete("Invoice", 24, VM, 0)

            UpdateTotal()

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaPost.RemoveCyroniaEntry() - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Finishes the allocation: it asks for confirmation, checks the write-off authority limit,
    ''' appends a write-off line for the remainder and then re-appends the original invoice lines.
    ''' The Finally block closes the form on every path inside the Try, including the Exit Sub
    ''' branches.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click

        Dim MaxPercent As Decimal
        ' The confirmation is asked only when a positive balance remains. Answering No exits
        ' before the Try, so the form stays open.
        If CDbl(dms.data("Invoice", 20, 0, 0)) > 0 Then
            If clsDmsData.DmsMsgbox("Are you sure you want to write off the cyronia amount?", MsgBoxStyle.YesNo, "Cyronia") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Try
            Dim lcount2 As Integer

            'Cyronia Write off authority
            dms.createrecord("CyroniaWriteOff", "PARAMETERS", "CYRONIA.WRITE.OFF")

            ' An empty CYRONIA.WRITE.OFF parameter turns off the authority check entirely.
            If dms.data("CyroniaWriteOff", 1) <> "" Then
                ' The parameter holds the largest write-off percentage allowed without an
                ' authority number.
                MaxPercent = dms.datanumeric("CyroniaWriteOff", 1)
                ' Write-off percentage, rounded to the nearest whole number: Int((net − allocated)
                ' / net × 100 + 0.5). For example, net 500 and allocated 480 give 4% + 0.5 = 4.5,
                ' so Int gives 4. That exceeds a limit of 3, so an authority number is needed.
                If Int((dms.datanumeric("Invoice", 8, 0, 0) - dms.datanumeric("Invoice", 9, 0, 0) - dms.sumdata("Invoice", 17, 0, 0)) / (dms.datanumeric("Invoice", 8, 0, 0) - dms.datanumeric("Invoice", 9, 0, 0)) * 100 + 0.5) > MaxPercent Then
                    'Request Authority
                    dms.createrecord("Keywords", "PARAMETERS", "AUTHORITY.NUMBERS")
                    ' Authority is requested only when an authority number is configured.
                    If Not dms.data("Keywords", 22) = "" Then
                        ' A wrong number puts the invoice back to the original and exits. The
                        ' Finally block still closes the form, so nothing is posted.
                        If dms.data("Keywords", 22) <> dms.InputBox("Authority No.", "Cyronia Authority Number", True, "", False) Then
                            dms.record("Invoice") = dms.record("OriginalInvoice")
                            Exit Sub
                        End If
                    End If
                End If

            End If
            ' Nothing was allocated, so the whole remaining amount would be written off. Declining
            ' restores the original invoice and closes.
            If dms.sumdata("Invoice", 17, 0, 0) = "0" Then
                If clsDmsData.DmsMsgbox("Write off the full invoice amount?", MsgBoxStyle.YesNo, "Cyronia") = MsgBoxResult.No Then
                    dms.record("Invoice") = dms.record("OriginalInvoice")
                    Me.Close()
                    Exit Sub
                End If
            End If
            If _WriteOffDept = "" Then
                _WriteOffDept = "40" 'Admin Costs
            End If
            If _WriteOffBranch = "" Then
                _WriteOffBranch = dmsuser.BranchNo 'UserBranch
            End If

            Dim lcount As Integer
            Dim I As Integer
            Dim offset As Integer
            lcount = dms.Dcount("Invoice", 17, 0)
            ' Same mirroring as UpdateTotal, so that the count of field 11 below points just past
            ' the allocation lines.
            For I = 1 To lcount
                dms.data("Invoice", 11, I, 0) = dmsuser.CompanyNo & ".0.0.70.8"
                dms.data("Invoice", 12, I, 0) = dms.data("Invoice", 17, I, 0)
            Next
            offset = dms.Dcount("Invoice", 11, 0)
            ' The write-off line goes in the first free slot after the allocation lines. Its
            ' account code uses the branch and department chosen above.
            dms.data("Invoice", 11, offset + 1, 0) = dmsuser.companyno & "." & _WriteOffBranch & "." & _WriteOffDept & ".40.7" 'Writeoff GL Code
            ' The write-off amount is whatever is still unallocated, e.g. 500 − 0 − 350 = 150. The
            ' later UpdateTotal then brings field 20 to 0.
            dms.datanumeric("Invoice", 12, offset + 1, 0) = dms.datanumeric("Invoice", 8, 0, 0) - dms.datanumeric("Invoice", 9, 0, 0) - dms.sumdata("Invoice", 12, 0, 0)

            ' UpdateTotal rewrites only positions 1 to the count of field 17, so the write-off
            ' line placed after them is left in place.
            UpdateTotal()

            ' The original invoice's existing lines are appended after the allocation and
            ' write-off lines, field by field, so the result holds both.
            lcount2 = dms.Dcount("OriginalInvoice", 12, 0)
            offset = dms.Dcount("Invoice", 12, 0)
            For I = 1 To lcount2
                dms.data("Invoice", 11, offset + I, 0) = dms.data("OriginalInvoice", 11, I, 0)
                dms.data("Invoice", 12, offset + I, 0) = dms.data("OriginalInvoice", 12, I, 0)
                dms.data("Invoice", 13, offset + I, 0) = dms.data("OriginalInvoice", 13, I, 0)
                dms.data("Invoice", 14, offset + I, 0) = dms.data("OriginalInvoice", 14, I, 0)
                dms.data("Invoice", 15, offset + I, 0) = dms.data("OriginalInvoice", 15, I, 0)
                dms.data("Invoice", 16, offset + I, 0) = dms.data("OriginalInvoice", 16, I, 0)
                dms.data("Invoice", 17, offset + I, 0) = dms.data("OriginalInvoice", 17, I, 0)
                dms.data("Invoice", 21, offset + I, 0) = dms.data("OriginalInvoice", 21, I, 0)
            Next
            ' Undoes the reduction made in the constructor, so the posted invoice keeps its
            ' original field 8.
            dms.data("Invoice", 8, 0, 0) = dms.data("OriginalInvoice", 8, 0, 0) ' leave original linegoods amount
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaPost.btnClose_Click() - Error: " & ex.Message, Nothing)
        Finally
            Me.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Checks and stores a value typed into column 13 for a grid row. RowNoClick is a view index,
    ''' and -1 does nothing. Any entry already stored for that table row is removed first, so
    ''' re-entering a value replaces it rather than adding a second one.
    ''' </summary>
    Private Sub CheckValue(ByVal RowNoClick As Integer)

        Dim VM As Integer
        Dim lcount As Integer

        If RowNoClick <> -1 Then
            ' Converts the view index to the underlying table row index, which stays the same when
            ' the row filter changes; field 21 stores that index.
            CurrentRow = CType(rptCyronia.DataSource, DataView).Table.Rows.IndexOf(CType(rptCyronia.DataSource, DataView)(RowNoClick).Row)
            VM = dms.locate("Invoice", CurrentRow, 21, 0)
            If VM <> 0 Then
                dms.Delete("Invoice", 11, VM, 0)
                dms.Delete("Invoice", 12, VM, 0)
                dms.Delete("Invoice", 15, VM, 0)
                dms.Delete("Invoice", 16, VM, 0)
                dms.Delete("Invoice", 17, VM, 0)
                dms.Delete("Invoice", 21, VM, 0)
            End If
            Try
                Dim rowView As DataView = CType(rptCyronia.DataSource, DataView)
                lcount = dms.Dcount("Invoice", 17, 0) + 1

                ' A non-numeric or empty column 13 takes the Else branch, which removes the row's
                ' allocation instead.
                If IsNumeric(rowView.Table.Rows(CurrentRow)(13)) Then
                    If Not IsNumeric(rowView.Table.Rows(CurrentRow)(13)) Then

                        clsDmsData.DmsMsgbox("Error: Must be numeric", MsgBoxStyle.Exclamation, "Cyronia Entry")
                        rowView.Table.Rows(CurrentRow)(14) = ""

                        Exit Sub
                    End If
                    ' A positive entry must not exceed column 12, and a negative one must not fall
                    ' below it. For example, 250 against 200 is rejected, and −80 against −50 is
                    ' rejected. A rejected entry resets the cell to 0 and leaves it unallocated.
                    If CDec(rowView.Table.Rows(CurrentRow)(13)) >= 0 Then
                        If CDec(rowView.Table.Rows(CurrentRow)(13)) > CDec(rowView.Table.Rows(CurrentRow)(12)) Then
                            clsDmsData.DmsMsgbox("Error: Must be less than " & CStr(CType(rowView.Table.Rows(CurrentRow)(12), Decimal)), MsgBoxStyle.OkOnly, Nothing)
                            rowView.Table.Rows(CurrentRow)(13) = CDec("0")

                            Exit Sub
                        End If
                    Else
                        If CDec(rowView.Table.Rows(CurrentRow)(13)) < CDec(rowView.Table.Rows(CurrentRow)(12)) Then
                            clsDmsData.DmsMsgbox("Error: Must be less than " & CStr(CType(rowView.Table.Rows(CurrentRow)(12), Decimal)), MsgBoxStyle.OkOnly, Nothing)
                            rowView.Table.Rows(CurrentRow)(13) = CDec("0")

                            Exit Sub
                        End If
                    End If
                    ' The new entry goes at the next free position after the current field 17
                    ' entries.
                    dms.data("Invoice", 15, lcount, 0) = CStr(rowView.Table.Rows(CurrentRow)(1)) 'GI No
                    dms.data("Invoice", 16, lcount, 1) = CStr(rowView.Table.Rows(CurrentRow)(3)) 'ParentGL
                    dms.data("Invoice", 16, lcount, 2) = CStr(rowView.Table.Rows(CurrentRow)(4)) 'Element
                    dms.datamr2("Invoice", 17, lcount, 0) = CStr(rowView.Table.Rows(CurrentRow)(13))
                    ' This stores the table row so the allocation can be found again by row.
                    dms.data("Invoice", 21, lcount, 0) = CStr(CurrentRow)
                    ' Writes back the value as read from field 17, so the cell shows what was
                    ' stored.
                    rowView.Table.Rows(CurrentRow)(13) = dms.datamr2("Invoice", 17, lcount, 0)

                    ' The last allocated row decides the department and branch for the write-off
                    ' line.
                    _WriteOffDept = CStr(rowView.Table.Rows(CurrentRow)(8))
                    _WriteOffBranch = CStr(rowView.Table.Rows(CurrentRow)(7))

                Else
                    lcount = dms.locate("Invoice", CurrentRow, 21, 0)
                    If lcount <> 0 Then
                        dms.Delete("Invoice", 15, lcount, 0)
                        dms.Delete("Invoice", 16, lcount, 0)
                        dms.Delete("Invoice", 17, lcount, 0)
                    End If

                End If

            Catch
                ' A bare Catch, so the message comes from Err.Description.
                clsDmsData.DmsMsgbox("Error: " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
            End Try

            ' Totals are recomputed even after a failure in the Try block.
            UpdateTotal()
        End If


    End Sub

    ''' <summary>
    ''' Previous grid row and column seen by RowColChange; -1 means none yet.
    ''' </summary>
    Private CurrentRow As Integer, Lastrow As Integer = -1, Lastcol As Integer = -1

    Private Sub txtGiNo_DmsUpdated() Handles txtGiNo.DmsUpdated
        Try
            Dim rowView As DataView = CType(rptCyronia.DataSource, DataView)
            ClearSearch()

            If Not dms.data("Search", 1, 0, 0) = "" Then
                ' Single quotes are doubled so the search text cannot end the DataView filter
                ' string. The search is combined with the exclusion filter so GI numbers already
                ' on the invoice stay hidden.
                rowView.RowFilter = CombineWithExclusion("[GI No] LIKE '%" & dms.data("Search", 1, 0, 0).Replace("'", "''") & "%'")
                ' Clearing the order-number field means ClearSearch no longer finds it filled.
                dms.data("Search", 2, 0, 0) = ""
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaPost.txtGiNo_DmsUpdated() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtOrderNo_DmsUpdated() Handles txtOrderNo.DmsUpdated
        Try
            Dim rowView As DataView = CType(rptCyronia.DataSource, DataView)
            ClearSearch()

            If Not dms.data("Search", 2, 0, 0) = "" Then
                rowView.RowFilter = CombineWithExclusion("[Order No] LIKE '%" & dms.data("Search", 2, 0, 0).Replace("'", "''") & "'")
                dms.data("Search", 1, 0, 0) = ""
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaPost.txtOrderNo_DmsUpdated() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated
        Try
            Dim rowView As DataView = CType(rptCyronia.DataSource, DataView)
            ClearSearch()

            If Not dms.data("Search", 3, 0, 0) = "" Then
                rowView.RowFilter = CombineWithExclusion("[Delivery Note Ref] LIKE '%" & dms.data("Search", 3, 0, 0).Replace("'", "''") & "%'")
                dms.data("Search", 3, 0, 0) = ""
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaPost.DmsTextBox3_DmsUpdate() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Joins a search filter to the exclusion filter with AND, e.g. "([GI No] &lt;&gt; 'A') AND
    ''' ([GI No] LIKE '%5%')". With no exclusion, the search filter is returned unchanged.
    ''' </summary>
    Private Function CombineWithExclusion(ByVal searchFilter As String) As String
        If _ExclusionFilter = "" Then Return searchFilter
        Return "(" & _ExclusionFilter & ") AND (" & searchFilter & ")"
    End Function

    ''' <summary>
    ''' Resets the grid to the exclusion filter only when all four search fields are empty; any
    ''' filled field leaves the current filter in place.
    ''' </summary>
    Private Sub ClearSearch()

        Try
            If dms.data("Search", 1, 0, 0) <> "" Then Exit Sub
            If dms.data("Search", 2, 0, 0) <> "" Then Exit Sub
            If dms.data("Search", 3, 0, 0) <> "" Then Exit Sub
            If dms.data("Search", 4, 0, 0) <> "" Then Exit Sub

            Dim rowView As DataView = CType(rptCyronia.DataSource, DataView)
            rowView.RowFilter = _ExclusionFilter

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaPost.ClearSearch() - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles DmsTextBox4.DmsUpdated

        Try
            Dim rowView As DataView = CType(rptCyronia.DataSource, DataView)
            ClearSearch()

            If Not dms.data("Search", 4, 0, 0) = "" Then
                rowView.RowFilter = CombineWithExclusion("[Invoice No] LIKE '%" & dms.data("Search", 4, 0, 0).Replace("'", "''") & "%'")
                dms.data("Search", 4, 0, 0) = ""
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaPost.DmsTextBox4_DmsUpdated() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Assigning the original back discards every allocation made in this form before it closes.
    ''' </summary>
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            If clsDmsData.DmsMsgbox("Cancel CYRONIA Allocation?", MsgBoxStyle.YesNo, "Cancel Cyronia Allocation") = MsgBoxResult.Yes Then
                dms.record("Invoice") = dms.record("OriginalInvoice") 'cancels any changes
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaPost.btnCancel_Click() - Error: " & ex.Message, Nothing)
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' When the user leaves a row or a column, any value typed in column 13 of the previous row is
    ''' checked and stored through CheckValue. An empty cell is skipped, and only the remembered
    ''' position is updated.
    ''' </summary>
    Private Sub rptCyronia_RowColChange(ByVal Sender As Object, ByVal e As DorleVo.DmsReport.RowColChangeEventArgs) Handles rptCyronia.RowColChange

        If e.LastRow < 0 Then Exit Sub
        If Lastrow <> e.LastRow Then
            If rptCyronia.Columns(13, Lastrow).Text = "" Then
                Lastrow = e.LastRow
                Exit Sub
            End If
            CheckValue(Lastrow)
            Lastrow = e.LastRow
        End If
        If Lastcol <> e.LastCol Then
            If rptCyronia.Columns(13, Lastrow).Text = "" Then
                Lastcol = e.LastCol
                Exit Sub
            End If
            CheckValue(Lastrow)
            Lastcol = e.LastCol
        End If
    End Sub
    ''' <summary>
    ''' Toggles a row's allocation when it is selected. A GI number already found in field 15 is
    ''' unallocated. Otherwise the row is allocated with its balance, or with the value chosen in
    ''' the parts dialog for department "10".
    ''' </summary>
    Private Sub rptCyronia_RowSelected2(rowNo As Integer) Handles rptCyronia.RowSelected2
        Try
            Dim rowHandle As Integer = rptCyronia.GridView1.GetRowHandle(rowNo)
            If rowHandle >= 0 Then
                ' Toggle code to assign / un assign the row

                Dim rowIdx As Integer = dms.locate("Invoice", rptCyronia.columns("GI No", rowNo).Text, 15, 0)

                ' If current row is assigned un assign it
                If rowIdx > 0 Then
                    RemoveCyroniaEntry(rowIdx)
                    rptCyronia.columns("Allocated", rowHandle).Text = ""
                Else
                    Dim rowView As DataView = CType(rptCyronia.DataSource, DataView)
                    Dim lcount As Integer = dms.Dcount("Invoice", 17, 0) + 1
                    Dim _nextRowAmt As Decimal

                    ' A non-numeric column 13 counts as zero, so the row gets a fresh allocation.
                    If IsNumeric(rowView(rowNo)(13)) Then
                        _nextRowAmt = CType(rowView(rowNo)(13), Decimal)
                    Else
                        _nextRowAmt = 0.0
                    End If

                    If _nextRowAmt = 0 Then
                        Dim CyroniaValue As Decimal

                        If rptCyronia.columns("Order No", rowNo).Text <> "" Then
                            Select Case rptCyronia.columns("Department", rowNo).Text
                                Case "10" 'Parts
                                    Dim frmParts As New frmPurchaseLedgerCyroniaAllocateParts(rptCyronia.columns("GI No", rowNo).CellText, False)


                                    ' Cancelling the parts dialog exits at once. This skips the
                                    ' UpdateTotal and refresh calls after the Try, so nothing
                                    ' changes.
                                    If frmParts.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                                        CyroniaValue = CType(frmParts.CyroniaValue, Decimal)
                                        ' The parts dialog's quantity, price and accepted lists
                                        ' are kept in fields 22–24, which the removal paths clear
                                        ' along with the rest.
                                        dms.data("Invoice", 22, lcount, 0) = frmParts.InvQtyList
                                        dms.data("Invoice", 23, lcount, 0) = frmParts.InvPriceList
                                        dms.data("Invoice", 24, lcount, 0) = frmParts.LineAcceptedList
                                    Else
                                        Exit Sub
                                    End If
                                Case Else
                                    CyroniaValue = CType(rptCyronia.columns("Balance", rowNo).Text, Decimal)
                            End Select
                        Else
                            CyroniaValue = CType(rptCyronia.columns("Balance", rowNo).Text, Decimal)
                        End If

                        dms.data("Invoice", 15, lcount, 0) = rptCyronia.Columns(1, rowNo).Text 'GI No
                        dms.data("Invoice", 16, lcount, 1) = rptCyronia.Columns(3, rowNo).Text 'ParentGL
                        dms.data("Invoice", 16, lcount, 2) = rptCyronia.Columns(4, rowNo).Text 'Element
                        dms.datamr2("Invoice", 17, lcount, 0) = CStr(CyroniaValue)
                        ' This stores one less than column 0; for example, 5 is stored as 4. That
                        ' value is what CheckValue's locate calls search for by row number.
                        dms.data("Invoice", 21, lcount, 0) = CStr(CDbl(rptCyronia.Columns(0, rowNo).Text) - 1) 'Array line no
                        rptCyronia.columns("Allocated", rowHandle).Text = CStr(CyroniaValue)
                        _WriteOffDept = rptCyronia.Columns("Department", rowNo).Text
                        _WriteOffBranch = rptCyronia.Columns("Branch", rowNo).Text
                    Else
                        ' Column 13 already holds a value, so the entry is found by table row
                        ' index in field 21 and removed, and the cell is cleared.
                        lcount = dms.locate("Invoice", rowView.Table.Rows.IndexOf(rowView(rowNo).Row), 21, 0)
                        If lcount <> 0 Then
                            dms.Delete("Invoice", 15, lcount, 0)
                            dms.Delete("Invoice", 16, lcount, 0)
                            dms.Delete("Invoice", 17, lcount, 0)
                            dms.Delete("Invoice", 21, lcount, 0)
                            dms.Delete("Invoice", 22, lcount, 0)
                            dms.Delete("Invoice", 23, lcount, 0)
                            dms.Delete("Invoice", 24, lcount, 0)

                            rowView(rowNo)(13) = DBNull.Value
                            rptCyronia.columns("Allocated", rowNo).Text = ""
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaPost.rptCyronia_RowSelected() - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("There was an error selecting from the CYRONIA report: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try


        ' Runs after both the success and error paths, so totals and the grid reflect whatever was
        ' changed.
        UpdateTotal()
        rptCyronia.RefreshView()
        Refresh()
    End Sub
    Private Async Sub frmPurchaseLedgerCyroniaPost_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'this report control requires extra parameters for newly created invoice records but will also work for existing invoices

        Try
            ' Await lets the form finish loading while the report call fills the grid using the
            ' key built in the constructor.
            Await rptCyronia.PopulateCallAsync("WIN.PL.CYRONIA.GET", dms.record("tmp"), False)

            rptCyronia.TotalCols = {10, 11, 12, 13, 14, 15}

            rptCyronia.Splits(0).DisplayColumns(11).Visible = True

            ' Columns 0–12 become read-only, so column 13 is the editable cell that CheckValue
            ' validates.
            rptCyronia.EditColumn(0, False)
            rptCyronia.EditColumn(1, False)
            rptCyronia.EditColumn(2, False)
            rptCyronia.EditColumn(3, False)
            rptCyronia.EditColumn(4, False)
            rptCyronia.EditColumn(5, False)
            rptCyronia.EditColumn(6, False)
            rptCyronia.EditColumn(7, False)
            rptCyronia.EditColumn(8, False)
            rptCyronia.EditColumn(9, False)
            rptCyronia.EditColumn(10, False)
            rptCyronia.EditColumn(11, False)
            rptCyronia.EditColumn(12, False)

            Dim rowView As DataView = CType(rptCyronia.DataSource, DataView)

            Dim originalInvoiceCount As Integer = dms.Dcount("OriginalInvoice", 15, 0)

            Dim filterConditions As New List(Of String)

            ' Each GI number already on the original invoice is excluded from the grid, so it
            ' cannot be allocated twice.
            For i As Integer = 1 To originalInvoiceCount
                Dim giNo As String = dms.data("OriginalInvoice", 15, i, 0).ToString().Replace("'", "''")
                filterConditions.Add("[GI No] <> '" & giNo & "'")
            Next

            If filterConditions.Count > 0 Then
                ' Apply the filter to the DataView
                _ExclusionFilter = String.Join(" AND ", filterConditions)
                rowView.RowFilter = _ExclusionFilter
            Else
                rowView.RowFilter = ""
            End If
            'Retraction tracking - remove originals as retraction from the grid
            _RemovalOffset = originalInvoiceCount


            dms.RefreshControls()

            ' Sets the opening balance in field 20 before the user makes any allocation.
            UpdateTotal()

            dms.CreateRecordOnly("ttmp")

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerCyroniaPost_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

End Class
