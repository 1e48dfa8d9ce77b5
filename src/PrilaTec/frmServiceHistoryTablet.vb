' Shows a customer's vehicle service history on a touch form and opens an invoice when a
' qualifying row is picked. The constructor stores the customer id and registration, then calls
' populate, which packs both into a temporary record and hands it to the report's data call.
Imports TalvoTia
Imports DorleVo
Imports DmsObjects
Public Class frmServiceHistoryTablet
    Inherits frmDmsBaseTouch


    Private _RegNo As String = ""
    Private _CustomerId As String = ""

    Public Sub New(CustomerID As String, regNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms = New clsDmsData
        TalvoTia.frmDmsBaseTouch.dmsuser = New DmsObjects.User(False)
        _RegNo = regNo
        _CustomerId = CustomerID
        populate()
    End Sub

    Private Sub populate()
        Try
            ' Nothing loads if either key is empty or no data object exists.
            If _RegNo = "" Or _CustomerId = "" Or IsNothing(dms) Then Exit Sub
            dms.CreateRecordOnly("tmpServHist")
            ' Field 1 takes the customer id and field 2 the registration.
            dms.data("tmpServHist", 1, 0, 0) = _CustomerId
            dms.data("tmpServHist", 2, 0, 0) = _RegNo
            Me.rptSerivceHistory.PopulateCall("WIN.GET.SERVICE.HISTORY", dms.record("tmpServHist"), False)
            lblText.Text = "Serivice History for reg: " & _RegNo
        Catch ex As Exception
            ' Errors are logged and shown in the label rather than escaping the constructor.
            WriteDiagnostics("frmServiceHistoryTablet_populate - Error: " & ex.Message)
            lblText.Text = "Service history could not be loaded for reg: " & _RegNo
        End Try
    End Sub

    Private Sub rptSerivceHistory_RowSelected(RowNo As Integer) Handles rptSerivceHistory.RowSelected
        Try
            ' Only rows whose first column starts with a digit open an invoice; an empty column
            ' throws inside Substring and the empty Catch ignores it.
            If IsNumeric(rptSerivceHistory(RowNo, 1).Substring(0, 1)) Then
                Dim _user As New User(False)
                Dim fun As New DmsObjects.Functions
                fun.GetDocument("INVOICE", rptSerivceHistory(RowNo, 1), True, _user.BranchNo, False, 5, 1, True)
            End If


        Catch
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch
        End Try
    End Sub
End Class
