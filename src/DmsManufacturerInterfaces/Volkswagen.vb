''' <summary>
''' Provides entry points that each open one modal form, wait for it to close, then dispose it,
''' ignoring any exception from disposal and clearing the local reference. ImportDailyFile works
''' differently: it builds a one-field record in a clsDmsData object and passes it to an external
''' program call behind a wait message. No state is shared between the methods, so they can be
''' called in any order.
''' </summary>
Public Class Volkswagen

    Sub New()
    End Sub

    Public Sub SetupParams()

        Dim c As New frmVWCommsSetup
        c.ShowDialog()
        ' ShowDialog blocks until the user closes the form, so disposal only happens after the
        ' dialog is finished; the empty Catch means a failing Dispose never reaches the caller.
        Try
            c.Dispose()
        Catch ex As Exception

        Finally
            c = Nothing
        End Try
    End Sub

    Public Sub BackendReports()
        Dim c As New frmVWBackendReports
        c.ShowDialog()
        Try
            c.Dispose()
        Catch ex As Exception

        Finally
            c = Nothing
        End Try

    End Sub


    Public Sub ImportVehiclePrices()
        Dim c As New frmVWVehiclePriceImport
        c.ShowDialog()
        Try
            c.Dispose()
        Catch ex As Exception

        Finally
            c = Nothing
        End Try

    End Sub

    Public Sub ExportItmas()

        Dim c As New frmVWItmas
        c.ShowDialog()
        Try
            c.Dispose()
        Catch ex As Exception

        Finally
            c = Nothing
        End Try

    End Sub

    Public Sub PackNoteReport()
        Dim c As New frmPackNoteReport
        c.ShowDialog()
        Try
            c.Dispose()
        Catch ex As Exception

        Finally
            c = Nothing
        End Try

    End Sub

    Public Sub ImportNvsVehiclePriceList()
        Dim c As New frmVWVehiclePriceList
        c.ShowDialog()
        Try
            c.Dispose()
        Catch ex As Exception

        Finally
            c = Nothing
        End Try
    End Sub

    Public Sub NvsUpdate()
        Dim c As New frmVWNvsUpdate
        c.ShowDialog()
        Try
            c.Dispose()
        Catch ex As Exception

        Finally
            c = Nothing
        End Try
    End Sub

    Public Sub ConsignmentNoteReport()

        Dim c As New frmVolkswagenConsignmentReport
        c.ShowDialog()
        Try
            c.Dispose()
        Catch ex As Exception

        Finally
            c = Nothing
        End Try
    End Sub

    Public Sub ImportDailyFile()
        Dim d As New DorleVo.clsDmsData

        Try
        d.PleaseWait("Importing Files...")

        ' The record named "tmp" is built here and then handed to the called program through
        ' get_record.
        d.CreateRecordOnly("tmp")
        d.set_data("tmp", 1, 0, 0, "hello")
        d.CallProg("WIN.VW.RERUN.IMPORT", d.get_record("tmp"))
        Finally

        d.PleaseWaitClear()
        d.Dispose()
        End Try
    End Sub

    Public Sub VwDeleteWarrantyClaim()

        Dim f As New frmVwWarrantyDeleteOrder
        f.ShowDialog()
        Try
            f.Dispose()
        Catch ex As Exception
        Finally
            f = Nothing
        End Try
    End Sub

    Public Sub SeatCssExtract()
        Dim f As New frmSeatCssExtract
        f.ShowDialog()
        Try
            f.Dispose()
        Catch ex As Exception
        Finally
            f = Nothing
        End Try

    End Sub


End Class
