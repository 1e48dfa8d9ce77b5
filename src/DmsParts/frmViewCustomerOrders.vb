' Shows the branch's customer orders in a report grid and lets the user pick one, cancel it,
' reprint its document or edit its notes. Load fills the grid by calling
' WIN.PARTS.CUSTOMER.ORDER.LIST with the user's branch number. Each completed populate rebuilds
' two parallel per-row lists that track edited notes. CalculateNotes sends those rows to
' WIN.PARTS.CUSTOMER.ORDER.NOTES after each note edit and again when the form closes. Callers read
' OrderNo and CancelOrder once the form has closed with DialogResult OK.
Imports DorleVo, DmsObjects

Public Class frmViewCustomerOrders
    Inherits TalvoTia.frmDmsBase

#Region "Private Declarations"
    ''' <summary>
    ''' Indexed by report row number and kept the same length as _notesValues; True means that row's
    ''' note was edited and must be sent.
    ''' </summary>
    Private _notesChanged As List(Of Boolean)
    Private _notesValues As List(Of String)
    Private _currentRow As String
    ''' <summary>
    ''' Becomes True only when the user confirms the cancel prompt.
    ''' </summary>
    Private _cancelOrder As Boolean = False
    ''' <summary>
    ''' Row index from the last RowClicked, which AddNoteToItem uses; it stays 0 until a row is
    ''' clicked.
    ''' </summary>
    Private _rowSelected As Integer
    ''' <summary>
    ''' RowClicked reads this from the "Order No" column, while RowSelected2 reads it from column 0.
    ''' </summary>
    Private _orderNoSelected As String
    Private _orderSelectedType As String
    Private _Retail As Boolean
#End Region

#Region "Public Properties"
    ''' <summary>
    ''' Chooses between the STOCKORDER and LOCALORDER documents when an LCL order is reprinted.
    ''' </summary>
    Public Property Retail() As Boolean
        Set(ByVal value As Boolean)
            _Retail = value
        End Set
        Get
            Return _Retail
        End Get
    End Property
    ''' <summary>
    ''' Holds Nothing if no row was clicked or selected before the form closed.
    ''' </summary>
    Public ReadOnly Property OrderNo() As String
        Get
            Return _orderNoSelected
        End Get
    End Property
    Public ReadOnly Property CancelOrder() As Boolean
        Get
            Return _cancelOrder
        End Get
    End Property
#End Region

#Region "Events"
    ''' <summary>
    ''' Runs on every close, including after RowSelected2 or a confirmed cancel, so pending note
    ''' edits are still sent.
    ''' </summary>
    Private Sub FrmViewCustomerOrders_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        CalculateNotes()
    End Sub
#End Region

#Region "Methods"
    ''' <summary>
    ''' Every tracked row is written, not only edited ones; column 5 is filled only where the row's
    ''' flag is True. If no populate has completed, _notesChanged is Nothing, so the loop throws and
    ''' the outer Catch logs the error without making the call.
    ''' </summary>
    Private Sub CalculateNotes()
        Try
            Dim noteCounter As Integer = 0
            Dim rowCounter As Integer = 0
            dms.CreateRecordOnly("notes")
            dms.CreateRecordOnly("res")

            For Each nc As Boolean In _notesChanged
                Try
                    ' Record rows start at 1, so list index 0 writes report row 0, columns 0 to 3,
                    ' into record row 1, fields 1 to 4.
                    dms.data("notes", rowCounter + 1, 1) = DmsReport1.Item(rowCounter, 0)
                    dms.data("notes", rowCounter + 1, 2) = DmsReport1.Item(rowCounter, 1)
                    dms.data("notes", rowCounter + 1, 3) = DmsReport1.Item(rowCounter, 2)
                    dms.data("notes", rowCounter + 1, 4) = DmsReport1.Item(rowCounter, 3)

                    If nc Then
                        dms.data("notes", rowCounter + 1, 5) = _notesValues(rowCounter)
                        noteCounter = noteCounter + 1
                    End If

                    rowCounter = rowCounter + 1
                Catch
                End Try
            Next

            ' The reply is stored in the "res" record.
            dms.record("res") = dms.CallProg("WIN.PARTS.CUSTOMER.ORDER.NOTES", dms.record("notes"))
        Catch e As Exception
            WriteDiagnostics("frmViewCustomerOrders_frmViewCustomerOrders_FormClosing - Error: " & e.Message)
        End Try
    End Sub

    Private Sub DmsReport1_PopulateComplete(Sender As DorleVo.DmsReport) Handles DmsReport1.PopulateComplete
        Try
            ' Both lists are recreated here, so every earlier flag and edited value is discarded
            ' on each reload.
            _notesChanged = New List(Of Boolean)
            _notesValues = New List(Of String)

            ' Sized from VisibleRowCount, so any row number at or beyond that count has no flag.
            ' AddNoteToItem extends both lists when a note is edited on such a row.
            For rows As Integer = 0 To DmsReport1.VisibleRowCount - 1
                _notesChanged.Add(False)
                _notesValues.Add("")
            Next
        Catch e As Exception
            WriteDiagnostics("frmViewCustomerOrders_DmsReport1_PopulateComplete - Error: " & e.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected2(ByVal RowNo As Integer) Handles DmsReport1.RowSelected2
        Try
            ' Takes the order number from column 0 and closes with OK, leaving _cancelOrder
            ' unchanged.
            _orderNoSelected = DmsReport1.Item(RowNo, 0)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch e As Exception
            WriteDiagnostics("frmViewCustomerOrders_DmsReport1_RowSelected - Error: " & e.Message)
        End Try
    End Sub

    Private Sub BtnCancelOrder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelOrder.Click
        Try
            Dim msg As MsgBoxResult = clsDmsData.DmsMsgbox("Are you sure you want to cancel this order? This will also remove it from stock orders!", MsgBoxStyle.YesNo, "Cancel Order")
            ' Answering No leaves the form open and the flag unset.
            If msg = MsgBoxResult.Yes Then
                _cancelOrder = True
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmViewCustomerOrders_btnCancelOrder_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem2.Click
        Try
            ' The heading is set before printing so that it appears on the printout.
            DmsReport1.Heading = "Parts Order Report"
            DmsReport1.Print("")
        Catch ex As Exception
            WriteDiagnostics("frmViewCustomerOrders_MenuItem2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem3.Click
        Try
            DmsReport1.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("frmViewCustomerOrders_MenuItem3_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Btnreprint_Click(sender As Object, e As EventArgs) Handles btnreprint.Click
        Try
            Dim clsDoc As New Functions
            ' An order type other than LCL or SP falls through without printing; RowClicked also
            ' disables the button for those types.
            Select Case _orderSelectedType
                Case "LCL"
                    If Retail = True Then
                        clsDoc.GetDocument("STOCKORDER", _orderNoSelected, True, CStr(dmsuser.BranchNo), False, 5, 1, True)
                    Else
                        ' The local-order key is the order number and the branch number joined by
                        ' clsDmsData.VM.
                        clsDoc.GetDocument("LOCALORDER", _orderNoSelected & clsDmsData.VM & CStr(dmsuser.BranchNo), True, CStr(dmsuser.BranchNo), False, 5, 1, True)
                    End If
                Case "SP"
                    clsDoc.GetDocument("ORDER", _orderNoSelected, True, CStr(dmsuser.BranchNo), False, 5, 1, True)
            End Select
        Catch ex As Exception
            WriteDiagnostics("frmViewCustomerOrders_btnreprint_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton1.Click
        Try
            AddNoteToItem()
        Catch ex As Exception
            WriteDiagnostics("frmViewCustomerOrders_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub AddNoteToItem()
        Try
            ' Column 11 of the report holds the row's notes.
            Dim oldNotes As String = DmsReport1.Item(_rowSelected, 11)
            Dim newNotes As String = dms.InputBox("Notes", "Edit Notes", False, oldNotes)

            ' If the text is unchanged, the lists are left alone, but the notes are still sent and
            ' the grid is still reloaded.
            If Not oldNotes = newNotes Then
                Try
                    ' Pads both lists so that a row at or beyond their length can be flagged; for
                    ' example, with a length of 3 and row 4 selected, two entries are added.
                    While _notesChanged.Count <= _rowSelected
                        _notesChanged.Add(False)
                        _notesValues.Add("")
                    End While
                    _notesChanged(_rowSelected) = True
                    _notesValues(_rowSelected) = newNotes
                    DmsReport1.Item(_rowSelected, 11) = newNotes
                Catch
                End Try
            End If

            ' Notes are sent before the reload, because a completed populate resets both lists.
            CalculateNotes()

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0) = dmsuser.BranchNo
            ' This call is not awaited, so the method returns before the grid has refreshed.
            DmsReport1.PopulateCallAsync("WIN.PARTS.CUSTOMER.ORDER.LIST", dms.record("tmp"), False)
        Catch e As Exception
            WriteDiagnostics("frmViewCustomerOrders_AddNoteToItem - Error: " & e.Message)
        End Try
    End Sub

    Private Sub DmsReport1_RowClicked(rowno As Integer) Handles DmsReport1.RowClicked
        _orderNoSelected = DmsReport1.Item(rowno, "Order No")
        _orderSelectedType = DmsReport1.Item(rowno, "Type")
        _rowSelected = rowno

        Try
            ' Any non-negative row index enables note editing; Load disables it until a row is
            ' clicked.
            DmsButton1.Enabled = _rowSelected >= 0
            btnCancelOrder.Enabled = True

            ' Reprint is enabled only for the two types that Btnreprint_Click handles.
            If _orderSelectedType = "LCL" Or _orderSelectedType = "SP" Then
                btnreprint.Enabled = True
            Else
                btnreprint.Enabled = False
            End If
        Catch e As Exception
            WriteDiagnostics("frmViewCustomerOrders_DmsReport1_RowClicked - Error: " & e.Message)
        End Try


    End Sub

    ''' <summary>
    ''' The wait indicator covers the awaited populate and is cleared on both the success path and
    ''' the error path.
    ''' </summary>
    Private Async Sub FrmViewCustomerOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.PleaseWait()

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0) = dmsuser.BranchNo

            Dim bg As Boolean = Await DmsReport1.PopulateCallAsync("WIN.PARTS.CUSTOMER.ORDER.LIST", dms.record("tmp"), False)
            DmsButton1.Enabled = False

            dms.PleaseWaitClear()
        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("frmViewCustomerOrders_frmViewCustomerOrders_Load - Error: " & ex.Message)
        End Try
    End Sub
#End Region

End Class
