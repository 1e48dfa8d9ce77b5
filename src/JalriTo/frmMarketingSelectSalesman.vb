' Dialog for picking a salesman, with the choice held in field 1 of the SalesMan record of the
' shared dms data. The Select button returns OK only once that field is non-empty. After that, the
' caller can read both the chosen value and, through a second lookup, its name.
Imports DorleVo

Public Class frmMarketingSelectSalesman
    Inherits TalvoTia.frmDmsBase

    Private Sub frmMarketingSelectSalesman_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            ' An empty selection leaves the dialog open without any message, so a caller that gets
            ' OK can rely on Salesman being set.
            If dms.data("SalesMan", 1, 0, 0) <> "" Then
                DialogResult = System.Windows.Forms.DialogResult.OK
                Close()
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingSelectSalesman.btnSelect_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property Salesman As String
        Get
            Try
                Return dms.data("SalesMan", 1, 0, 0)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmMarketingSelectSalesman.Salesman - Error: " & ex.Message, Nothing)
                Return Nothing
            End Try
        End Get
    End Property
    Public ReadOnly Property SalesmanName As String
        Get
            Try
                ' The SalesManList record is queried afresh on every read. The salesman's numeric
                ' value is then used as the index into field 1, so a value of 3 reads entry 3 of
                ' that list.
                dms.createrecord("SalesManList", "PROFILE.TABLES", "6", clsDmsData.ReadAction.Query)
                Return dms.data("SalesManList", 1, dms.datanumeric("SalesMan", 1, 0, 0), 0)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmMarketingSelectSalesman.SalesmanName - Error: " & ex.Message, Nothing)
                Return Nothing
            End Try
        End Get
    End Property
End Class
