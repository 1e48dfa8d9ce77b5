''' <summary>
''' Lets the user filter a cash book table that a caller passes in as a DataView, by marking which
''' rows match. When the button is clicked, five criteria are read from the "Search" record: a date
''' range, a reference substring, and amounts for payments made and received. Each row of the view's
''' underlying table is then flagged in column 8, with "1" for a match and "" for no match. The form
''' closes once filtering ends, and the caller reads the flags back through the DataView property.
''' </summary>
Public Class frmCashBookSearchtransaction
    'Parent'sparent DataView
    Private _dv As System.Data.DataView

    Public Sub New(ByVal dv As System.Data.DataView)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        'pass the parent,parent view
        _dv = dv
    End Sub

    Private Sub frmCashBookSearchtransaction_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            dms.PleaseWait("Filtering Transactions")
            Dim lsStartDateFrom As Integer
            Dim lsStartDateTo As Integer
            Dim lsDesc As String
            Dim lsPayMade As String
            Dim lsPayReceived As String
            Dim dr As DataRow

            ' A bound of zero means no limit, and that date check is skipped.
            lsStartDateFrom = dms.get_datanumeric("Search", 1, 0, 0)
            lsStartDateTo = dms.get_datanumeric("Search", 2, 0, 0)
            lsDesc = dms.get_data("Search", 3, 0, 0)
            lsPayMade = dms.get_datamr2("Search", 4, 0, 0)
            lsPayReceived = dms.get_datamr2("Search", 5, 0, 0)
            ' The "tmp" record is scratch space, so each row's date can be turned into the same
            ' numeric form as the search bounds.
            dms.CreateRecordOnly("tmp")
            'loop round each record and remove those not required
            For Each dr In _dv.Table.Rows
                ' Every row starts as included. Each check after the first runs only while the
                ' flag is still "1", so the first failing check decides the result.
                dr(8) = "1"
                'Date From
                Try
                    If lsStartDateFrom <> 0 Then
                        dms.set_dataDate("tmp", 1, 0, 0, dr(1))
                        If dms.get_datanumeric("tmp", 1, 0, 0) < lsStartDateFrom Then dr(8) = ""
                    End If
                Catch ex As Exception
                    WriteDiagnostics("GalnoTra.frmCashBookSearchtransaction.DmsButton1_Click() Error <246>: " & ex.Message, Nothing)
                    ' A row whose date cannot be converted is excluded.
                    dr(8) = ""
                End Try
                'Date To
                Try
                    If lsStartDateTo <> 0 And dr(8) = "1" Then
                        dms.set_dataDate("tmp", 1, 0, 0, dr(1))
                        If dms.get_datanumeric("tmp", 1, 0, 0) > lsStartDateTo Then dr(8) = ""
                    End If
                Catch
                    dr(8) = ""
                End Try
                'Reference
                Try
                    If lsDesc <> "" And dr(8) = "1" Then
                        ' IndexOf is case-sensitive, so "Rent" does not match "rent paid".
                        If CType(dr(3), String).IndexOf(lsDesc) < 0 Then dr(8) = ""
                    End If
                Catch
                    dr(8) = ""
                End Try
                'Payment made
                Try
                    ' If the search value cannot be compared with zero, the outer Catch leaves the
                    ' flag unchanged. A failed comparison with column 4, however, excludes the
                    ' row.
                    If lsPayMade <> 0 And dr(8) = "1" Then
                        Try
                            If lsPayMade <> dr(4) Then dr(8) = ""
                        Catch
                            dr(8) = ""
                        End Try
                    End If
                Catch
                End Try
                'Payment received
                Try
                    If lsPayReceived <> 0 And dr(8) = "1" Then
                        Try
                            If lsPayReceived <> dr(5) Then dr(8) = ""
                        Catch
                            dr(8) = ""
                        End Try
                    End If
                Catch
                End Try
            Next
        Catch ex As Exception
            ' An error here stops the loop, and rows already processed keep their flags.
            WriteDiagnostics("frmCashBookSearchtransaction_DmsButton1_Click() - Error: " & ex.Message, Nothing)
        Finally
            dms.PleaseWaitClear()
            ' The form closes even after an error, which hands control back to the caller.
            Me.Close()
        End Try
    End Sub
    Public ReadOnly Property DataView() As System.Data.DataView
        Get
            Return _dv
        End Get
    End Property

End Class
