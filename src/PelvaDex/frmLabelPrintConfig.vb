' Builds a form that, on load, calls the back-end program WIN.BARCODE.PARAMS with the user's
' branch number and shows the returned record. On button click, it assembles a text command from
' the fields of the "barcode" record and sends it raw to the barcode printer. Each step catches
' its own errors and writes them to diagnostics instead of raising them.
Imports DorleVo
Imports EvlaTo
Imports TalvoTia


Public Class frmLabelPrintConfig
    Inherits TalvoTia.frmDmsBase

    Private Sub frmLabelPrintConfig_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try
            LoadSettings()
        Catch ex As Exception
            WriteDiagnostics("frmLabelPrintConfig_frmLabelPrintConfig_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub


    Private Sub LoadSettings()
        Try
            With dms
                .CreateRecordOnly("settings")
                .CreateRecordOnly("args")
                ' Field 1 of "args" holds the branch number as text and is the only argument
                ' passed.
                .set_data("args", 1, 0, 0, CStr(dmsuser.BranchNo))
                ' The program's result replaces the "settings" record before the controls are
                ' refreshed.
                .set_record("settings", .CallProg("WIN.BARCODE.PARAMS", .get_record("args")))
                .RefreshControls()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmLabelPrintConfig_LoadSettings - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub SendTestCommand()

        Try
            Dim sBarcode As String = String.Empty
            ' For example, fields 10,20,0,1,2,6,50 with flag "1" and data 123 give the line
            ' B10,20,0,1,2,6,50,B,"123" between the N and P1 lines.
            sBarcode = "N" & Environment.NewLine
            sBarcode &= "B" & dms.get_data("barcode", 1, 0, 0)
            sBarcode &= "," & dms.get_data("barcode", 2, 0, 0)
            sBarcode &= "," & dms.get_data("barcode", 3, 0, 0)
            sBarcode &= "," & dms.get_data("barcode", 4, 0, 0)
            sBarcode &= "," & dms.get_data("barcode", 5, 0, 0)
            sBarcode &= "," & dms.get_data("barcode", 6, 0, 0)
            sBarcode &= "," & dms.get_data("barcode", 7, 0, 0)
            ' Only the exact text "1" gives B; any other value, including empty, gives N.
            If dms.get_data("barcode", 8, 0, 0) = "1" Then
                sBarcode &= ",B"
            Else
                sBarcode &= ",N"
            End If


            ' Field 9 is wrapped in double quotes as it stands, with no escaping of quotes inside
            ' it.
            sBarcode &= ",""" & dms.get_data("barcode", 9, 0, 0) & """"


            sBarcode &= Environment.NewLine
            sBarcode &= "P1" & Environment.NewLine


            dms.get_datanumeric("barcode", 9, 0, 0)
            Dim barcodePrinter As New DmsRawPrint
            ' The printer is selected before the command string is sent.
            barcodePrinter.SelectBarCodePrinter()

            barcodePrinter.SendStringToPrinter(sBarcode)

        Catch ex As Exception
            WriteDiagnostics("frmLabelPrintConfig_SendTestCommand - Error: " & ex.Message, Nothing)
        End Try


    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            SendTestCommand()
        Catch ex As Exception
            WriteDiagnostics("frmLabelPrintConfig_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
