' Chains three dependent lookups, then prints a price list. Each change handler reads the shared
' dms.data Report values to set the next lookup's item name, and choosing a model year enables
' Print. Print builds a key from three Report values and requests the PRICELIST document. Each
' handler writes exceptions to WriteDiagnostics rather than rethrowing them.
Imports DorleVo
Imports DmsObjects


Public Class frmPrintPriceList

#Region "Form Events"
    Private Sub frmPrintPriceList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub
#End Region

#Region "Control Events"
    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' The model list depends on the first Report value alone.
            txtModel.LookupItemName = dms.data("Report", 1) & ".MODELS"
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.frmPrintPriceList.DmsLookup1_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtModel_DmsChanged() Handles txtModel.DmsChanged
        ' Both earlier Report values form the item name, so the year list follows both choices.
        Try
            ' Lookup will return XYZ.63.MODEL DATES
            txtModelYear.LookupItemName = dms.data("Report", 1) & "." & dms.data("Report", 2) & ".MODEL DATES"
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.frmPrintPriceList.txtModel_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtModelYear_DmsChanged() Handles txtModelYear.DmsChanged
        Try
            ' Nothing here disables Print again if an earlier choice changes.
            btnPrint.Enabled = True
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.frmPrintPriceList.txtModelYear_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.frmPrintPriceList.btnClose_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            Dim f As New Functions()
            'pick the document
            Dim key As String = dms.data("Report", 1) & clsDmsData.VM & dms.data("Report", 2) & clsDmsData.VM & dms.data("Report", 3)
            f.GetDocument("PRICELIST", key, True, CStr(dmsuser.BranchNo), False, 5, 1, True)
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVelParameters.frmPrintPriceList.btnPrint_Click - Error: " & ex.Message)
        End Try
    End Sub

#End Region

End Class
