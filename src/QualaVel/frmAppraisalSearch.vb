' Looks up appraisals for a vehicle by registration number and lists them in a table. The
' registration in the "reg" record is stripped of spaces and upper-cased. It is sent in the
' "search" record, whose field 2 holds the branch set on load, first to a stock check and then to
' the appraisal search. When the check reports several vehicles, PreCheck lets the user pick one,
' and PerformSearch shows that pick's stock and description. Selecting a row opens that appraisal.
Imports DorleVo.clsDmsData

Public Class frmAppraisalSearch
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Stock and description chosen in the picker; both are cleared at the start of each PreCheck,
    ''' so an earlier choice never carries into a new search.
    ''' </summary>
    Private _stk As String = String.Empty
    Private _desc As String = String.Empty

#Region "Form Code"

    Private Sub frmAppraisalSearch_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Try
            lblDesc.Text = ""
            lblStock.Text = ""

            ' The search record must exist before field 2 is set; both server calls reuse it, and
            ' field 1 is refilled on each search.
            dms.CreateRecordOnly("search")
            dms.data("search", 2, 0, 0) = dmsuser.BranchNo

            TableFormat()
            DmsTextBox1.Focus()


        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalSearch.ElecRadioButtonDecide() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public Sub TableFormat()
        Try


            With tblAppraisals
                .ColHeaderDesc(1) = "Appraisal Number"
                .ColHeaderDesc(2) = "Date of Appraisal"
                .ColHeaderDesc(3) = "By (Staff Name)"

                .ColWidth(1) = 120
                .ColWidth(2) = 120
                .ColWidth(3) = 320

                .ColJustification(1) = HorizontalAlignment.Right
                .ColJustification(2) = HorizontalAlignment.Center
            End With

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalSearch.TableFormat() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            PerformSearch()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalSearch.DmsButton1_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False to stop the search when no registration was entered, when the user declines or
    ''' cancels the picker, or on any exception; otherwise True.
    ''' </summary>
    Private Function PreCheck() As Boolean
        Try
            _stk = String.Empty
            _desc = String.Empty

            If dms.data("reg", 1, 0, 0) = "" Then
                DmsMsgbox("Please enter the registration number to search for", MsgBoxStyle.Information, "Reg Number Required")
                Return False
            End If

            dms.CreateRecordOnly("check")

            dms.data("search", 1, 0, 0) = dms.data("reg", 1, 0, 0).Replace(" ", "").ToUpper
            dms.record("check") = dms.CallProg("WIN.APPRAISAL.STOCK.CHECK", dms.record("search"))

            ' A count that fails to parse stays 0, so the search carries on as if one or no
            ' vehicle matched.
            Dim NoVehicles As Integer = 0
            Try
                NoVehicles = Integer.Parse(dms.data("check", 1, 0, 0))
            Catch
            End Try

            If NoVehicles > 1 Then
                If DmsMsgbox("Multiple stock records found, would you like to pick the vehicle from a list", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Multiple Stock") = MsgBoxResult.Yes Then
                    ' The whole check record is split on AM and handed to the picker as its rows.
                    Dim DisplayData() As String = dms.record("check").StringVal.Split(AM)
                    Dim Picker As New frmVehicleStockPicker
                    Picker.DisplayData = DisplayData
                    Picker.ShowDialog()
                    Dim SelectedStock As String = Picker.SelectedStock

                    Try
                        Picker.Dispose()
                    Catch
                    End Try

                    If SelectedStock <> "" Then
                        ' Element 0 of the picked value is taken as the stock and element 1 as the
                        ' description.
                        _stk = SelectedStock.Split(VM)(0)
                        _desc = SelectedStock.Split(VM)(1)
                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            End If

            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Result layout: field 1 stock, field 2 description, field 3 the row count, then one field per
    ''' row from field 4, with values 1 to 3 for number, date and staff.
    ''' </summary>
    Private Sub PerformSearch()
        Try

            If Not PreCheck() Then
                Return
            End If

            dms.CreateRecordOnly("result")

            dms.data("search", 1, 0, 0) = dms.data("reg", 1, 0, 0).Replace(" ", "").ToUpper
            dms.record("result") = dms.CallProg("WIN.APPRAISAL.SEARCH", dms.record("search"))

            Dim Stk As String = dms.data("result", 1, 0, 0)
            Dim Desc As String = dms.data("result", 2, 0, 0)
            Dim NoMoves As Integer = 0

            Try
                NoMoves = Integer.Parse(dms.data("result", 3, 0, 0))
            Catch
            End Try

            ' Empty stock and description mean no match; the labels and table are cleared so
            ' nothing from a previous search stays on screen.
            If Stk = "" And Desc = "" Then
                DmsMsgbox("No stock records found for vehicle registration number " & dms.data("reg", 1, 0, 0), MsgBoxStyle.Information, "No Records Found")
                lblDesc.Text = ""
                lblStock.Text = ""
                tblAppraisals.ClearTable()
                Return
            End If

            ' A vehicle picked in PreCheck takes priority over the stock and description in the
            ' result.
            If _stk <> "" Then
                lblStock.Text = _stk
                lblDesc.Text = _desc
            Else
                lblStock.Text = Stk
                lblDesc.Text = Desc
            End If

            tblAppraisals.ClearTable()

            ' With a count of 2, rows come from fields 4 and 5; an unparsed count gives an empty
            ' table.
            For i As Integer = 1 To NoMoves
                Dim AppraisalNum As String = dms.data("result", i + 3, 1, 0)
                Dim Date_ As String = dms.data("result", i + 3, 2, 0)
                Dim Staff As String = dms.data("result", i + 3, 3, 0)

                tblAppraisals.AddRow(New String() {AppraisalNum, Date_, Staff}, False, False)

            Next i

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalSearch.TableFormat() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' This event and Enter in KeyUp both start a search.
    ''' </summary>
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated

        PerformSearch()

    End Sub

    Private Sub DmsTextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles DmsTextBox1.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                PerformSearch()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalSearch.DmsTextBox1_KeyUp() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblAppraisals_RowSelected(RowNo As Integer) Handles tblAppraisals.RowSelected
        Try
            ' Row 0 and any row selected while no stock is shown are ignored; value 1 of the row
            ' is the appraisal number passed with the shown stock.
            If RowNo > 0 Then
                If lblStock.Text <> "" Then
                    Dim Viewer As New frmViewAppraisal(tblAppraisals.data(RowNo, 1, 1), lblStock.Text)
                    Viewer.ShowDialog()
                    Viewer.Dispose()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAppraisalSearch.tblAppraisals_RowSelected() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

End Class
