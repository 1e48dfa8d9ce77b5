''' <summary>
''' Lets the user pick a marketing load report template from a server-supplied list and returns its
''' name and position through the read-only properties. Load builds a parameter record and requests
''' the list; a click stores the row and enables OK, while RowSelected stores it and closes with OK
''' immediately.
''' </summary>
Public Class frmNewMarketingLoadReportTemplate
    Dim _TemplateName As String
    Dim _position As String
    Public ReadOnly Property TemplateName() As String
        Get
            Return _TemplateName
        End Get
    End Property
    Public ReadOnly Property Position() As String
        Get
            Return _position
        End Get
    End Property
    Private Sub frmNewMarketingLoadReportTemplate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The record must exist before its fields are assigned; field 1 is fixed to "1" and
            ' field 2 carries the user's branch number.
            dms.CreateRecordOnly(RecordName:="LoadRTemplate")

            dms.data(RecordName:="LoadRTemplate", Amc:=1) = "1"
            dms.data(RecordName:="LoadRTemplate", Amc:=2) = dmsuser.BranchNo
            ' The grid is filled asynchronously, so no rows exist yet when Load returns.
            rptLoadReportTemplate.PopulateCallAsync(progName:="WIN.MARKETING.LOAD.REPORT.TEMPLATE", parameters:=dms.record(RecordName:="LoadRTemplate"), RefreshOnly:=False)
        Catch ex As System.Exception
            WriteDiagnostics("Error in: " & ex.Message)
        End Try
    End Sub
    Private Sub rptLoadReportTemplate_RowSelected(ByVal RowNo As Integer) Handles rptLoadReportTemplate.RowSelected
        Try
            ' Column 1 holds the name and column 0 the position; both are stored before closing so
            ' the caller can read them afterwards.
            _TemplateName = rptLoadReportTemplate.DataSource.Table.Rows(RowNo).Item(1)
            _position = rptLoadReportTemplate.DataSource.Table.Rows(RowNo).Item(0)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As System.Exception
            WriteDiagnostics("Error in: " & ex.Message)
        End Try
    End Sub
    Private Sub rptLoadReportTemplate_RowClicked(ByVal rowno As Integer) Handles rptLoadReportTemplate.RowClicked
        Try
            _TemplateName = rptLoadReportTemplate.DataSource.Table.Rows(rowno).Item(1)
            _position = rptLoadReportTemplate.DataSource.Table.Rows(rowno).Item(0)
            btnOk.Enabled = True
        Catch ex As System.Exception
            WriteDiagnostics("Error in: " & ex.Message)
        End Try
    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' An empty name leaves the form open.
            If _TemplateName <> "" Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As System.Exception
            WriteDiagnostics("Error in: " & ex.Message)
        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' No DialogResult is set, so a modal caller sees Cancel, though the fields may still hold
        ' a previously clicked row.
        Me.Close()
    End Sub
End Class
