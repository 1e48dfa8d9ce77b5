''' <summary>
''' Builds a warranty payment by allocating one payment across several claims. Header details sit in
''' the "Claim" record. Each allocation is appended both to the Claim record's multivalued fields 7
''' to 10 and as a row in a table bound to the grid. Claims are either looked up one at a time into
''' the "Ref" record by SearchClaim and added with Post, or imported in bulk. PopulateTotal keeps
''' "Total" field 1 at the payment value minus all allocations. Complete checks the header, asks
''' before writing off any remainder, then sends Claim to the posting program; setuptable must run
''' at load before any row is added.
''' </summary>
Public Class frmWarrantyPayment

    Private ReadOnly _ds As New DataSet
    ''' <summary>
    ''' Replaced in setuptable by the default view of _tb, which the grid binds to.
    ''' </summary>
    Dim _dv As New DataView
    ''' <summary>
    ''' Column positions matter: SearchClaim reads Item(0) as the claim number and Item(4) as the
    ''' allocated amount.
    ''' </summary>
    Private ReadOnly _tb As New DataTable

    Private Sub frmWarrantyPayment_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' PopulateTotal writes into the Total record, so it has to exist before any allocation is
        ' posted or imported.
        Call dms.CreateRecordOnly("Total")
        Call setuptable()
    End Sub

    Private Sub setuptable()
        Try
            _tb.Columns.Add("Claim No", GetType(String))
            _tb.Columns.Add("Manufacturers Ref", GetType(String))
            _tb.Columns.Add("Claim Date", GetType(Date))
            _tb.Columns.Add("Outstanding", GetType(Decimal))
            _tb.Columns.Add("Allocated", GetType(Decimal))
            _tb.Columns.Add("Parts Rebate", GetType(Decimal))
            _tb.Columns.Add("Clear", GetType(Boolean))

            ' Because the grid is bound to this table's default view, rows added to _tb later show
            ' up without rebinding.
            _ds.Tables.Add(_tb)
            _dv = _ds.Tables.Item(0).DefaultView
            rptClaims.DataSource = _dv

        Catch ex As Exception
            WriteDiagnostics("frmWarrantyPayment.vb_setuptable - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Changing the claim number box reruns the lookup, which reads Ref fields 1 and 2.
    ''' </summary>
    Private Sub DmsTextBox5_DmsUpdated() Handles txtClaimNo.DmsUpdated
        SearchClaim()
    End Sub

    ''' <summary>
    ''' The second reference box triggers the same lookup.
    ''' </summary>
    Private Sub DmsTextBox6_DmsUpdated() Handles DmsTextBox6.DmsUpdated
        SearchClaim()
    End Sub

    Private Sub SearchClaim()
        Try
            Call dms.CreateRecordOnly("Result")
            Call dms.CreateRecordOnly("tmp")

            ' Request layout: branch, an empty field, then the claim number and manufacturer
            ' reference already held in Ref.
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            dms.data("tmp", 2, 0, 0) = ""
            dms.data("tmp", 3, 0, 0) = dms.data("Ref", 1, 0, 0)
            dms.data("tmp", 4, 0, 0) = dms.data("Ref", 2, 0, 0)

            dms.record("Result") = dms.CallProg("WIN.WORKS.WARRANTY.CLAIM.LIST", dms.record("tmp"))

            ' A count below 3 means no claim was found. Exactly 3 means one claim, whose values
            ' sit at position 3. A larger count exits without filling Ref.
            If dms.Dcount("Result", 0, 0) < 3 Then
                DorleVo.clsDmsData.DmsMsgbox("No claims found!", MsgBoxStyle.Exclamation, "Claim Search")
                dms.resetrecord("Ref")
            Else
                Dim result As Integer
                If dms.Dcount("Result", 0, 0) = 3 Then
                    result = 3
                Else
                    Exit Sub 'Banner to choose
                End If
                dms.data("Ref", 1, 0, 0) = dms.data("Result", result, 1, 0) 'CLAIM NO
                dms.data("Ref", 2, 0, 0) = dms.data("Result", result, 10, 0) 'MAN REF
                ' The returned date carries '#' characters, which are stripped before it is stored
                ' as a date.
                dms.dataDate("Ref", 3, 0, 0) = dms.data("Result", result, 8, 0).Replace("#", "") 'DATE
                dms.datamr2("Ref", 4, 0, 0) = dms.data("Result", result, 11, 0) 'OUTSTANDING
                ' Outstanding is reduced by amounts already allocated to the same claim in the
                ' grid. For example, 500 outstanding with 200 already allocated shows 300.
                For Each tr As DataRow In _tb.Rows
                    If tr.Item(0) = dms.data("Ref", 1, 0, 0) Then
                        dms.datamr2("Ref", 4, 0, 0) = dms.datamr2("Ref", 4, 0, 0) - tr.Item(4)
                    End If
                Next
                ' When the amount box gets focus, its GotFocus handler makes Post the Enter-key
                ' default.
                txtAmount.Focus()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWarrantyPayment.vb_SearchClaim - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPost_Click(sender As System.Object, e As System.EventArgs) Handles btnPost.Click
        Try
            ' C is the next free position after the values already in field 7. For example, with
            ' two allocations present, C is 3. Fields 7 to 10 are kept at the same position: claim
            ' number, allocated amount, rebate and clear flag.
            Dim C As Integer = dms.Dcount("Claim", 7, 0) + 1
            dms.data("Claim", 7, C, 0) = dms.data("Ref", 1, 0, 0)
            dms.data("Claim", 8, C, 0) = dms.data("Ref", 6, 0, 0)
            dms.data("Claim", 9, C, 0) = dms.data("Ref", 7, 0, 0)
            dms.data("Claim", 10, C, 0) = dms.data("Ref", 8, 0, 0)
            Dim tr As DataRow = _tb.NewRow
            ' Each cell is set in its own Try, so a value that fails conversion leaves only that
            ' cell empty instead of losing the row.
            Try
                tr.Item("Claim No") = dms.data("Ref", 1, 0, 0)
            Catch ex As Exception
            End Try
            Try
                tr.Item("Manufacturers Ref") = dms.data("Ref", 2, 0, 0)
            Catch ex As Exception
            End Try
            Try
                tr.Item("Claim Date") = CDate(dms.dataDate("Ref", 3, 0, 0))
            Catch ex As Exception
            End Try
            Try
                tr.Item("Outstanding") = CDec(dms.datamr2("Ref", 4, 0, 0))
            Catch ex As Exception
            End Try
            Try
                tr.Item("Allocated") = CDec(dms.datamr2("Ref", 6, 0, 0))
            Catch ex As Exception
            End Try
            Try
                tr.Item("Parts Rebate") = dms.datamr2("Ref", 7, 0, 0)
            Catch ex As Exception
            End Try
            Try
                ' A Ref field 8 value of 1 marks the claim to be cleared.
                If dms.datanumeric("Ref", 8, 0, 0) = 1L Then
                    tr.Item("Clear") = True
                Else
                    tr.Item("Clear") = False
                End If
            Catch ex As Exception
            End Try
            _tb.Rows.Add(tr)
            ' Recalculated after the new value in Claim field 8, so the remainder includes this
            ' allocation.
            PopulateTotal()

            ' Ref is emptied so the next claim lookup starts blank.
            dms.resetrecord("Ref")
            dms.RefreshControls()
            txtClaimNo.Focus()
        Catch ex As Exception
            WriteDiagnostics("frmWarrantyPayment.vb_btnPost_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Editing this box recalculates the remainder.
    ''' </summary>
    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated
        Call PopulateTotal()
    End Sub

    Private Sub PopulateTotal()
        Try
            ' Remainder = payment value minus the sum of all allocations. For example, a payment
            ' of 1000 with allocations of 600 and 400 gives 0, and Complete becomes the Enter-key
            ' default. Once set, it stays the default until the amount box regains focus.
            dms.datanumeric("Total", 1, 0, 0) = dms.datanumeric("Claim", 3, 0, 0) - dms.sumdata("Claim", 8, 0, 0)
            If dms.datanumeric("Total", 1, 0, 0) = 0L Then
                Me.AcceptButton = btnComplete
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWarrantyPayment.vb_PopulateTotal - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub GroupBox2_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub txtAmount_DmsUpdated() Handles txtAmount.DmsUpdated

    End Sub

    Private Sub txtAmount_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtAmount.GotFocus
        Me.AcceptButton = btnPost
    End Sub

    Private Sub btnComplete_Click(sender As System.Object, e As System.EventArgs) Handles btnComplete.Click
        Try
            ' Fields 1 to 4 hold the invoice number, paid date, payment value and VAT, as filled
            ' by the import.
            If dms.data("Claim", 1, 0, 0) = "" Or dms.data("Claim", 2, 0, 0) = "" Or dms.data("Claim", 3, 0, 0) = "" Or dms.data("Claim", 4, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Invoice no/date/values not complete!", MsgBoxStyle.Exclamation, "Warranty Payment")
                Exit Sub
            End If

            If dms.data("Claim", 5, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("No Sales Ledger Account Entered!", MsgBoxStyle.Exclamation, "Warranty Payment")
                Exit Sub
            End If

            ' A nonzero remainder can still be posted if the user accepts writing it off.
            If dms.datanumeric("Total", 1, 0, 0) <> "0" Then
                If DorleVo.clsDmsData.DmsMsgbox("Claim not fully allocated, continue and write off £" & dms.datamr2("Total", 1, 0, 0), MsgBoxStyle.YesNo, "Warranty Payment") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If

            dms.CreateRecordOnly("Result")

            ' Branch and staff numbers go into fields 11 and 12 just before posting, so they
            ' reflect the current user.
            dms.data("Claim", 11, 0, 0) = dmsuser.BranchNo
            dms.data("Claim", 12, 0, 0) = dmsuser.StaffNo

            dms.record("Result") = dms.CallProg("WIN.WORKS.WARRANTY.POST", dms.record("Claim"))

            ' A first field of "1" means success. Otherwise field 2 holds the message and the form
            ' stays open for correction.
            If dms.data("Result", 1, 0, 0) <> "1" Then
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Warranty Posting")
            Else
                Me.Close()
            End If


        Catch ex As Exception
            WriteDiagnostics("frmWarrantyPayment.vb_btnComplete_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click
        Try
            Dim f As New frmWarrantyView
            ' ReturnClaim puts the view form in selection mode. On OK, its ClaimNo feeds the same
            ' lookup used when typing a claim number.
            f.ReturnClaim = True

            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                dms.data("Ref", 1, 0, 0) = f.ClaimNo
                SearchClaim()
            End If
            f.Dispose()
            f = Nothing

        Catch ex As Exception
            WriteDiagnostics("frmWarrantyPayment.vb_btnSearch_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ImportButton_Click(sender As System.Object, e As System.EventArgs) Handles ImportButton.Click
        Try
            Dim f As New frmWarrantyImport
            f.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' The import dialog supplies the payment header: invoice number, paid date,
                ' payment value and VAT.
                dms.data("Claim", 1, 0, 0) = f._invoiceNo
                dms.dataDate("Claim", 2, 0, 0) = f._paidDate
                dms.data("Claim", 3, 0, 0) = f._paymentVal
                dms.data("Claim", 4, 0, 0) = f._vatVal
                ' Fields 7 to 10 are emptied first so the imported lines replace earlier
                ' allocations on the record; rows already in the grid are kept.
                dms.data("Claim", 7, 0, 0) = ""
                dms.data("Claim", 8, 0, 0) = ""
                dms.data("Claim", 9, 0, 0) = ""
                dms.data("Claim", 10, 0, 0) = ""

                ' Fields 13 and 14 are copied from the import data unchanged.
                dms.data("Claim", 13, 0, 0) = f.dmsData.Extract(13)
                dms.data("Claim", 14, 0, 0) = f.dmsData.Extract(14)

                ' The count of values in import field 7 sets how many allocations are copied.
                ' Claim numbers and amounts are kept at matching positions in fields 7 and 8.
                Dim itemCount = f.dmsData.DCount(7)
                For i = 1 To itemCount
                    dms.data("Claim", 7, i, 0) = f.dmsData.Extract(7, i)
                    dms.data("Claim", 8, i, 0) = f.dmsData.Extract(8, i)
                Next

                For i = 1 To itemCount
                    ' Each grid row takes its date from the payment date and a parts rebate of
                    ' zero. Outstanding, manufacturer reference and clear flag come from import
                    ' fields 9, 10 and 11.
                    Dim tr As DataRow = _tb.NewRow
                    Try
                        tr.Item("Claim No") = dms.data("Claim", 7, i, 0)
                    Catch ex As Exception
                    End Try
                    Try
                        tr.Item("Manufacturers Ref") = f.dmsData.Extract(10, i)
                    Catch ex As Exception
                    End Try
                    Try
                        tr.Item("Claim Date") = CDate(dms.dataDate("Claim", 2, 0, 0))
                    Catch ex As Exception
                    End Try
                    Try
                        tr.Item("Outstanding") = CDec(f.dmsData.Extract(9, i))
                    Catch ex As Exception
                    End Try
                    Try
                        tr.Item("Allocated") = CDec(dms.datamr2("Claim", 8, i, 0))
                    Catch ex As Exception
                    End Try
                    Try
                        tr.Item("Parts Rebate") = "0"
                    Catch ex As Exception
                    End Try
                    Try
                        If f.dmsData.Extract(11, i) = 1 Then
                            tr.Item("Clear") = True
                        Else
                            tr.Item("Clear") = False
                        End If
                    Catch ex As Exception
                    End Try
                    _tb.Rows.Add(tr)
                Next
                ' Recalculated once, after all imported amounts are in field 8.
                PopulateTotal()

                dms.resetrecord("Ref")
                dms.RefreshControls()
                txtClaimNo.Focus()

            End If
            ' Controls are refreshed even when the import dialog is cancelled.
            dms.RefreshControls()
            f.Dispose()
            f = Nothing


        Catch ex As Exception
            WriteDiagnostics("frmWarrantyPayment.vb_btnPost_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
