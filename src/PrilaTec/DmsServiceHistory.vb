' Shows a service history report for one customer and registration number, and opens the linked
' document for a chosen row. Setting either property, or loading the control, calls populate.
' populate only runs the query once both values are non-empty and a data control exists, so the
' two properties can be set in either order.
Imports TalvoTia
Imports PrideRel
Imports System.IO

Public Class DmsServiceHistory
    Inherits DorleVo.DmsReport

    ''' <summary>
    ''' Both keys start empty, which keeps populate from querying until each one has been assigned.
    ''' </summary>
    Private _CustomerId As String = ""
    Private _RegNo As String = ""
    Public Property CustomerId() As String
        Get
            Return _CustomerId
        End Get
        Set(ByVal value As String)
            _CustomerId = value
            ' Assigning the first key alone does nothing, the second assignment issues the query,
            ' and every later change to either key queries again.
            populate()
        End Set
    End Property

    Public Property RegNo() As String
        Get
            Return _RegNo
        End Get
        Set(ByVal value As String)
            _RegNo = value
            populate()
        End Set
    End Property

    Private Sub DmsServiceHistory_Load(sender As Object, e As EventArgs) Handles Me.Load
        populate()
    End Sub

    Private Shared Sub LogError(Text As String)
        Try
            Dim logentry As String = DateTime.Now.ToShortDateString & " - " & DateTime.Now.ToShortTimeString & Text

            ' Nothing is written unless the log file already exists, and any I/O failure is
            ' swallowed so that logging never raises.
            If (File.Exists(DorleVo.clsDmsData.LogFile)) Then
                Using sw As StreamWriter = File.AppendText(DorleVo.clsDmsData.LogFile)
                    sw.WriteLine(logentry)
                End Using
            End If
        Catch
        End Try
    End Sub

    Private Sub populate()
        Try

            If _RegNo = "" Or _CustomerId = "" Or IsNothing(DmsDataControl) Then
                Return
            End If

            ' The temporary record carries the query parameters: field 1 holds the customer id and
            ' field 2 holds the registration number.
            DmsDataControl.CreateRecordOnly("tmpServHist")
            DmsDataControl.data("tmpServHist", 1, 0, 0) = _CustomerId
            DmsDataControl.data("tmpServHist", 2, 0, 0) = _RegNo
            PopulateCallAsync("WIN.GET.SERVICE.HISTORY", DmsDataControl.record("tmpServHist"), False)
        Catch ex As Exception
            LogError("populate() - error" & ex.Message)
        End Try
    End Sub

    Private Sub DmsServiceHistory_RowSelected(ByVal RowNo As Integer) Handles MyBase.RowSelected
        ' A non-blank column 8 is handed to the web browser; when it is blank, column 0 is tried
        ' as an invoice reference instead.
        If Me.Item(RowNo, 8) <> "" Then
            DmsDataControl.DisplayWebBrowser(Me.Item(RowNo, 8))
        Else
            Try
                ' Only values whose first character is a digit are fetched as invoices; an empty
                ' column 0 makes Substring throw, which is caught and logged.
                If IsNumeric(Me.Item(RowNo, 0).Substring(0, 1)) = True Then
                    Dim oParamUser As New DmsObjects.User(False)
                    Dim ofunction As New DmsObjects.Functions

                    ofunction.GetDocument("INVOICE", Me.Item(RowNo, 0), True, CStr(oParamUser.BranchNo), False, 5, 1, True)
                End If
            Catch ex As Exception
                LogError("DmsServiceHistory_DmsServiceHistory_RowSelected - Error: " & ex.Message)
            End Try
        End If
    End Sub
End Class
