' Lets the user pick a customer. Load creates a "tmp" dms record, and the Search button runs a
' customer search and stores its result in slot 1 of that record. It then raises Add so the
' listener can read CustomerId back from the same slot.
Imports DorleVo.DmsStandardFunctions

Public Class frmNewMarketingBuildSelectCustomerForm

#Region "Events"
    Public Event Add(ByVal form As frmNewMarketingBuildSelectCustomerForm)
#End Region

#Region "Form Events"
    Private Sub frmNewMarketingBuildInputDataForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            dms.CreateRecordOnly("tmp")

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildSelectCustomerForm.frmNewMarketingBuildInputDataForm_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub
#End Region

#Region "Button Events"
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        Try

            Dim tmpCustomer As New Customer()
            ' The search is given an empty string; if it throws, the error is logged and Add is
            ' never raised.
            dms.data("tmp", 1, 0, 0) = tmpCustomer.SearchCustomer("")

            RaiseEvent Add(Me)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildSelectCustomerForm.btnSearch_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
#End Region

#Region "Properties"
    Public ReadOnly Property CustomerId() As String
        Get
            Return dms.data("tmp", 1, 0, 0)
        End Get
    End Property
#End Region

End Class
