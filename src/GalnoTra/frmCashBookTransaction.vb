''' <summary>
''' A dialog that shows one cash book row in a "Transaction" record held by dms and collects the
''' date it cleared on the bank statement. The constructor copies the row's columns into record
''' fields 1–6. Load prefills field 7 when the date range covers a single day. Accept insists on
''' field 7 before closing with OK, while Link opens frmLinkTransaction over the same view and takes
''' its link and date. Callers read DateCleared and Link after the dialog returns.
''' </summary>
Public Class frmCashBookTransaction
    Inherits TalvoTia.frmDmsBase
    Private _Dv As DataView
    Private _Link As String
    Private _DateFrom, _DateTo, _MonthYearFrom, _MonthYearTo As String
    Public Sub New(ByVal dr As DataRow, ByVal dv As DataView, ByVal DateFrom As String, ByVal DateTo As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _Dv = dv
        _DateFrom = DateFrom
        Me._MonthYearFrom = "/" + dms.Oconv(Me._DateFrom, "DM") + "/" + dms.Oconv(Me._DateFrom, "DY")
        _DateTo = DateTo
        Me._MonthYearTo = "/" + dms.Oconv(Me._DateTo, "DM") + "/" + dms.Oconv(Me._DateTo, "DY")
        'show up the transaction record details
        dms.CreateRecordOnly("Transaction")
        ' Each field is set in its own Try, so a null or missing column only leaves that field
        ' empty. Column 2 is never copied, so columns 3–6 land in fields 3–6.
        Try
            dms.set_data("Transaction", 1, 0, 0, CStr(dr.Item(0)))
        Catch
        End Try
        Try
            ' Fields 2, 4 and 5 go through different dms setters than plain set_data, so changing
            ' a field's kind means changing its setter too.
            dms.set_dataDate("Transaction", 2, 0, 0, CStr(dr.Item(1)))
        Catch
        End Try
        Try
            dms.set_data("Transaction", 3, 0, 0, CStr(dr.Item(3)))
        Catch
        End Try
        Try
            dms.set_datamr2("Transaction", 4, 0, 0, CStr(dr.Item(4)))
        Catch
        End Try
        Try
            dms.set_datamr2("Transaction", 5, 0, 0, CStr(dr.Item(5)))
        Catch
        End Try
        Try
            dms.set_data("Transaction", 6, 0, 0, CStr(dr.Item(6)))
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Reads field 7 live from the record, so it reflects a typed entry, the Load prefill, or the
    ''' date taken from Link.
    ''' </summary>
    Public ReadOnly Property DateCleared() As String
        Get
            Return dms.get_data("Transaction", 7, 0, 0)
        End Get
    End Property
    Public ReadOnly Property Link() As String
        Get
            Return _Link
        End Get
    End Property

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Try
            ' Exit Sub still runs the Finally block; with no date the result is cleared to None,
            ' so the form stays open for the date to be entered.
            If dms.get_data("Transaction", 7, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Must enter date that appears on the bank statement", MsgBoxStyle.Exclamation, "Cash Book Reconcile Transaction")
                DialogResult = Windows.Forms.DialogResult.None
                Exit Sub
            End If
            'end the form
            DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmCashBookTransaction.btnAccept_Click() - Error: " + ex.Message)
        Finally
            If DialogResult <> Windows.Forms.DialogResult.None Then
                Close()
            End If
        End Try
    End Sub

    Private Sub frmCashBookTransaction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only when both range dates are the same string is the clearing date known in
            ' advance; otherwise the user must enter it.
            If Me._DateFrom = Me._DateTo Then
                dms.set_data("Transaction", 7, 0, 0, Me._DateFrom)
            End If
            Me.txtDateCleared.Focus()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmCashBookTransaction_Load() - Error:" + ex.Message)
        End Try
    End Sub

    Private Sub btnLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLink.Click
        Try
            Using frm As New frmLinkTransaction(Me._Dv)
                frm.ShowDialog()
                ' An empty link, such as from a cancelled picker, resets the result to None so
                ' this form stays open; Exit Sub inside Using still disposes frm.
                If String.IsNullOrEmpty(frm.Link) Then
                    Me.DialogResult = System.Windows.Forms.DialogResult.None
                    Exit Sub
                End If
                'show up the selected record on screen
                Me._Link = frm.Link
                dms.set_data("Transaction", 7, 0, 0, frm.Date)
            End Using
            ' On a form shown with ShowDialog, setting OK closes it, so a successful link accepts
            ' without passing Accept's empty-date check.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmCashBookTransaction.btnLink_Click() - Error: " + ex.Message)
        End Try
    End Sub
End Class
