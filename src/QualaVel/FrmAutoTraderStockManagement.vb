Imports DevExpress.XtraEditors
Imports Plugins.Master.AutoTrader.API

''' <summary>
''' One stock vehicle's AutoTrader advert: its standard features and MOT tests as AutoTrader holds
''' them for the registration, similar adverts on AutoTrader, publishing the advert and viewing it
''' online. Callers set RegistrationNumber, StockNo and AdvertId before ShowDialog.
''' </summary>
Public Class FrmAutoTraderStockManagement

    Private _autoTraderAPI As AutoTraderAPI

    Public Property RegistrationNumber As String
    Public Property StockNo As String
    Public Property AdvertId As String

    Private Sub FrmAutoTraderStockManagement_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The API loads the stock's advert record ("AutoTraderData") by StockId on each fetch.
        _autoTraderAPI = New AutoTraderAPI(dms, dmsuser.BranchNo) With {.StockId = StockNo}
        Me.Text = $"AutoTrader Stock Management - {RegistrationNumber}"
        ShowResponse(Function() _autoTraderAPI.GetVehicleDataWithStandardFeatures(RegistrationNumber))

    End Sub

    ''' <summary>
    ''' Runs one API call and shows its list; a failed call shows AutoTrader's message instead.
    ''' </summary>
    Private Async Sub ShowResponse(apiCall As Func(Of Task(Of AutoTraderGenericResponse)))

        Try

            TalvoTia.FormProgressPanel.ShowProgressPanel(Me)
            Dim response As AutoTraderGenericResponse = Await apiCall()
            TalvoTia.FormProgressPanel.CloseProgressPanel(Me)

            If response.IsSuccessfull Then
                With RptStockData
                    .DataView = response.DataView
                    .DataMember = "Data"
                    .AutoWidthColumn()
                End With
            Else
                XtraMessageBox.Show($"Looks like something went wrong...{Environment.NewLine}{response.Message}", "Oh no!", MessageBoxButtons.OK)
            End If

        Catch ex As Exception
            TalvoTia.FormProgressPanel.CloseProgressPanel(Me)
            WriteDiagnostics($"FrmAutoTraderStockManagement.vb_ShowResponse - Error: {ex.Message}", Nothing)
        End Try

    End Sub

    Private Sub BtnFeatures_Click(sender As Object, e As EventArgs) Handles BtnFeatures.Click
        ShowResponse(Function() _autoTraderAPI.GetVehicleDataWithStandardFeatures(RegistrationNumber))
    End Sub

    Private Sub BtnMotTests_Click(sender As Object, e As EventArgs) Handles BtnMotTests.Click
        ShowResponse(Function() _autoTraderAPI.GetVehicleDataWithMotTests(RegistrationNumber))
    End Sub

    ''' <summary>
    ''' The search uses the derivative (or make and model) of the record the last fetch loaded.
    ''' </summary>
    Private Sub BtnSearchSimilarAdverts_Click(sender As Object, e As EventArgs) Handles BtnSearchSimilarAdverts.Click
        ShowResponse(Function() _autoTraderAPI.SearchSimilarVehicles())
    End Sub

    ''' <summary>
    ''' Posts the images and, with no AutoTrader stock id yet, creates the advert; the record is
    ''' then saved so the new search and stock ids stay with the stock.
    ''' </summary>
    Private Async Sub BtnPublishAdvert_Click(sender As Object, e As EventArgs) Handles BtnPublishAdvert.Click

        Try

            BtnPublishAdvert.Enabled = False
            Dim result As PostAdvertResult = Await _autoTraderAPI.PostVehicleAdvert()
            If result.Status = PostAdvertStatus.Unsucessful Then
                XtraMessageBox.Show($"Looks like something went wrong...{Environment.NewLine}{result.Message}", "Oh no!", MessageBoxButtons.OK)
            Else
                _autoTraderAPI.SetAutoTraderAdvert()
                If dms.data("AutoTraderData", 2) <> "" Then AdvertId = dms.data("AutoTraderData", 2)
                XtraMessageBox.Show("Advert published successfully!", "Awesome!", MessageBoxButtons.OK)
            End If
            BtnPublishAdvert.Enabled = True

        Catch ex As Exception
            BtnPublishAdvert.Enabled = True
            WriteDiagnostics($"FrmAutoTraderStockManagement.vb_BtnPublishAdvert_Click - Error: {ex.Message}", Nothing)
        End Try

    End Sub

    Private Sub BtnViewAdvertOnline_Click(sender As Object, e As EventArgs) Handles BtnViewAdvertOnline.Click

        Try

            ' Launch failures are only written to diagnostics, and the user sees nothing.
            Process.Start($"https://www.autotrader.co.uk/classified/advert/{AdvertId}")

        Catch ex As Exception
            WriteDiagnostics($"FrmAutoTraderStockManagement.vb_ViewAdvertOnline() - Error: {ex.Message}", Nothing)
        End Try

    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

End Class
