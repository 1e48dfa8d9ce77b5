' Lists the internal sales ledger invoices for the logged-in staff member's branch and lets the
' user clear one through a host program, then reloads the list. A priced VHC tab is shown only
' when the form is built with showVhc True, and choosing one of its rows opens a VHC authorise
' dialog for that job. On load the invoice report is filled before the VHC report. A row click
' stores the row index that the Authorise button later reads.
Option Strict Off
Option Explicit On


Public Class frmSalesLedgerAuthoriseInternal
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set only in the constructor. It decides whether the VHC tab is kept and whether Load fills
    ''' it.
    ''' </summary>
    Private ReadOnly _showVhc As Boolean
    ''' <summary>
    ''' Row last clicked in DmsReport1, which btnAuthorise_Click reads. It stays 0 until a click,
    ''' but the button is enabled only by a click.
    ''' </summary>
    Private _CurrentRow As Integer

    Public Sub New()
        ' The parameterless constructor hides the VHC tab.
        Me.New(False)
    End Sub

    Public Sub New(showVhc As Boolean)
        Me.InitializeComponent()

        _showVhc = showVhc

        If _showVhc = False Then
            Me.TabMain.TabPages.Remove(tabPricedVhc)
        End If

    End Sub

    Private Sub rptPricedVhc_RowSelected(ByVal RowNo As Integer) Handles rptPricedVhc.RowSelected
        Try

            Dim jobNo As String = Trim(rptPricedVhc.Item(RowNo, "Job No"))
            If String.IsNullOrEmpty(jobNo) Then
                Exit Sub
            End If

            Dim branch As String = Trim(rptPricedVhc.Item(RowNo, "Branch"))
            ' The branch is appended only when the job number has no dot yet. For example, job
            ' "1234" with branch "02" becomes "1234.02", while "1234.02" is passed unchanged.
            If String.IsNullOrEmpty(branch) = False AndAlso Not jobNo.Contains(".") Then
                jobNo = jobNo & "." & branch
            End If

            Using vhcForm As New frmVhcAuthorise(jobNo)
                vhcForm.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics($"frmSalesLedgerAuthoriseInternal_rptPricedVhc_RowSelected - Error: {ex.Message}")
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Dim clsFunctions As DmsObjects.Functions

        clsFunctions = New DmsObjects.Functions
        ' Opens the invoice document named in the selected row's "Invoice No" column.
        clsFunctions.GetDocument("INVOICE", Me.DmsReport1.Columns("Invoice No", RowNo).Text, True, dmsuser.BranchNo, False, 5, 1, True)
        clsFunctions = Nothing

    End Sub

    Private Sub DmsReport1_RowClicked(ByVal rowno As Integer) Handles DmsReport1.RowClicked
        _CurrentRow = rowno
        Me.btnAuthorise.Enabled = True
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Async Sub frmSalesLedgerAuthoriseInternal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await Populate()
        ' The VHC report is filled only after the invoice report has finished.
        If _showVhc Then Await PopulateVhc()
    End Sub

    Private Async Function PopulateVhc() As Task
        Try
            dms.CreateRecordOnly("tmpVhc")
            Await Me.rptPricedVhc.PopulateCallAsync("WIN.PRICED.VHC.REPORT", dms.record("tmpVhc"), False)

        Catch ex As Exception
            WriteDiagnostics($"frmSalesLedgerAuthoriseInternal_PopulateVhc - Error: {ex.Message}")
        End Try
    End Function

    Private Async Function Populate() As Task
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsuser.StaffNo
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
            Await Me.DmsReport1.PopulateCallAsync("WIN.SL.INTERNAL.INVOICES.REPORT", dms.record("tmp"), False)

            ' Columns 0 to 4 are read-only, and only column 5 stays editable.
            Me.DmsReport1.EditColumn(0, False)
            Me.DmsReport1.EditColumn(1, False)
            Me.DmsReport1.EditColumn(2, False)
            Me.DmsReport1.EditColumn(3, False)
            Me.DmsReport1.EditColumn(4, False)
            Me.DmsReport1.EditColumn(5, True)

        Catch ex As Exception
            WriteDiagnostics($"frmSalesLedgerAuthoriseInternal_Populate - Error: {ex.Message}")
        End Try


    End Function

    Private Async Sub btnAuthorise_Click(sender As Object, e As EventArgs) Handles btnAuthorise.Click
        Try
            dms.CreateRecordOnly("tmp")
            ' The account and invoice are taken from the row stored by DmsReport1_RowClicked.
            dms.data("tmp", 1, 0, 0) = DmsReport1.Item(_CurrentRow, "A/C No")
            dms.data("tmp", 2, 0, 0) = DmsReport1.Item(_CurrentRow, "Invoice No")
            dms.data("tmp", 3, 0, 0) = dmsuser.StaffNo

            dms.data("tmp", 4, 0, 0) = dmsuser.BranchNo
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.SL.INTERNAL.INVOICE.CLEAR", dms.record("tmp"))

            ' A "0" in the first result field means the clear failed, and field 2 holds the
            ' message. Even then, the button is disabled and the list is reloaded.
            If dms.data("Result", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Error Clearing Invoice")
            End If

            ' Authorise stays disabled until a new row is clicked, because the refresh can move
            ' rows under _CurrentRow.
            Me.btnAuthorise.Enabled = False
            Await Populate()

        Catch ex As Exception
            WriteDiagnostics($"frmSalesLedgerAuthoriseInternal_btnAuthorise_Click - Error: {ex.Message}")
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Error Clearing Invoice")
        End Try

    End Sub

End Class
