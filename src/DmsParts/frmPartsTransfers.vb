''' <summary>
''' Lists parts transfers for the user's branch on three tabs: authorised, awaiting authorisation
''' and to authorise. Each tab has its own report control, filled asynchronously from a named report
''' call. Populate fills only the selected tab's report, and it runs on load, on each tab change and
''' after a transfer view dialog closes. Selecting a row in any report opens frmPartsTransferView
''' modally with that row's column 0 value. Errors in each handler are written to diagnostics and
''' not rethrown.
''' </summary>
Public Class frmPartsTransfers

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub frmPartsTransfers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Populate()
    End Sub


    ''' <summary>
    ''' Branches on the tab's Name string, so a renamed tab page matches no case and leaves its
    ''' report empty without any error.
    ''' </summary>
    Private Sub Populate()
        Try
            Select Case Me.TabControl1.SelectedTabPage.Name
                Case "tabAuthorised"
                    ' Each branch rebuilds the "tmp" record and puts the branch number in field 1
                    ' before passing it as the report's argument.
                    dms.CreateRecordOnly("tmp")
                    dms.data("tmp", 1, 0, 0) = CStr(dmsUser.BranchNo)
                    Me.rptAuthorisedTransfers.PopulateCallAsync("WIN.PARTS.TRANSFER.AUTHORISED.REPORT", dms.record("tmp"), False)
                Case "tabAwaitingAuthorisation"
                    dms.CreateRecordOnly("tmp")
                    dms.data("tmp", 1, 0, 0) = CStr(dmsUser.BranchNo)
                    Me.rptAwaitingAuthorisation.PopulateCallAsync("WIN.PARTS.TRANSFER.AWAITING.AUTHORISATION.REPORT", dms.record("tmp"), False)
                Case "tabToAuthorise"
                    dms.CreateRecordOnly("tmp")
                    dms.data("tmp", 1, 0, 0) = CStr(dmsUser.BranchNo)
                    Me.rptToAuthorise.PopulateCallAsync("WIN.PARTS.TRANSFER.TO.AUTHORISE.REPORT", dms.record("tmp"), False)
            End Select
        Catch ex As Exception
            WriteDiagnostics("frmPartsTransfers_Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Load fills only the initially selected tab, so the other tabs get their data here when first
    ''' shown.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedPageChanged
        Populate()
    End Sub

    Private Sub rptAuthorisedTransfers_fullRowSelected(ByVal RowNo As Integer) Handles rptAuthorisedTransfers.RowSelected
        Try
            ' Column 0 of the selected row is passed as the transfer reference.
            ViewTransfer(Me.rptAuthorisedTransfers.Item(RowNo, 0))
        Catch ex As Exception
            WriteDiagnostics("frmPartsTransfers_rptAuthorisedTransfers_fullRowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptAwaitingAuthorisation_RowSelected(ByVal RowNo As Integer) Handles rptAwaitingAuthorisation.RowSelected
        Try
            Dim PartsTransfersRef As String = Me.rptAwaitingAuthorisation.Item(RowNo, 0)
            'load up parts transfers view record
            ViewTransfer(Me.rptAwaitingAuthorisation.Item(RowNo, 0))
        Catch ex As Exception
            WriteDiagnostics("frmPartsTransfers_rptAwaitingAuthorisation_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptToAuthorise_RowSelected(ByVal RowNo As Integer) Handles rptToAuthorise.RowSelected
        Try
            ViewTransfer(Me.rptToAuthorise.Item(RowNo, 0))
        Catch ex As Exception
            WriteDiagnostics("frmPartsTransfers_rptToAuthorise_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ViewTransfer(ByVal Ref As String)
        Try
            Using frm As New frmPartsTransferView(Ref)
                frm.ShowDialog()
            End Using

            ' Refetches the current tab once the dialog has closed.
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmPartsTransfers_ViewTransfer - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
