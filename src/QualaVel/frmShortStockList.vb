' A stock-lookup dialog: btnSearch takes the value in the "Data" record, loads a "Vehicle" record
' through WIN.VEHICLE.DETAILS, and enables OK only when that record passes its checks. OK or
' Cancel then closes the dialog with the matching DialogResult, and the caller reads StockNo
' afterwards. OpenOnly must be set before searching to take effect.
Imports DorleVo
Imports TalvoTia

Public Class frmShortStockList


    Private _StockNo As String
    Private _RegNo As String
    Private _OpenOnly As Boolean = False


    ''' <summary>
    ''' Read only in btnSearch_Click, where it rejects records whose field 29 is non-empty.
    ''' </summary>
    Public Property OpenOnly() As Boolean
        Get
            Return _OpenOnly
        End Get
        Set(ByVal Value As Boolean)
            _OpenOnly = Value
        End Set
    End Property
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            ' An empty entry does nothing and leaves OK as it was.
            If dms.data("Data", 1, 0, 0) <> "" Then
                ' Disabling OK first means any rejection or exception below leaves it unavailable,
                ' and Enter runs the search again.
                btnOk.Enabled = False
                Me.AcceptButton = btnSearch
                dms.CreateRecordOnly("Vehicle")
                dms.record("Vehicle") = dms.CallProg("WIN.VEHICLE.DETAILS", dms.record("Data"))
                If _OpenOnly And dms.data("Vehicle", 29, 0, 0) <> "" Then
                    clsDmsData.DmsMsgbox("Stock Record is Closed!", MsgBoxStyle.Exclamation, "Select Stock Record")
                    Return
                End If
                ' Field 126 must equal dmsuser.CompanyNo and field 100 must be non-empty.
                If dms.data("Vehicle", 126, 0, 0) <> dmsuser.CompanyNo Or dms.data("Vehicle", 100, 0, 0) = "" Then
                    clsDmsData.DmsMsgbox("Invalid Stock No!", MsgBoxStyle.Exclamation, "Select Stock Record")
                    Return
                End If

                _StockNo = dms.data("Vehicle", 100, 0, 0)
                _RegNo = dms.data("Vehicle", 6, 0, 0)
                ' Reached only after both checks pass, so Enter now confirms.
                Me.AcceptButton = btnOk
                btnOk.Enabled = True
            End If
        Catch ex As System.Exception
            ' The exception is logged and not rethrown, so OK stays disabled.
            WriteDiagnostics("QualaVel.Reports.frmShortStocklist.btnSearch_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            Me.DialogResult = DialogResult.OK
            Me.Close()

        Catch ex As System.Exception
            WriteDiagnostics("QualaVel.Reports.frmShortStocklist.btnOk_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Returns Nothing until a search succeeds.
    ''' </summary>
    Public ReadOnly Property StockNo() As String
        Get
            StockNo = _StockNo
        End Get
    End Property
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = DialogResult.Cancel
            Me.Close()

        Catch ex As System.Exception
            WriteDiagnostics("QualaVel.Reports.frmShortStocklist.btnCancel_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub
End Class
