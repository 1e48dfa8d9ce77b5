' Lets the user choose a part, by typing it or through a search dialog, then looks up its details
' through a server program call and prints a barcode label. Barcode parameters for the user's
' branch are loaded once when the form loads and kept for every print. Populate fills the
' PartDetails record that printing reads, so a part must be looked up before Print is pressed.
' With more than one barcode parameter the parameters and any diagnostics trace are passed to the
' printer; otherwise a shorter call is used.
Imports DorleVo
Imports DmsObjects

Public Class frmPrintBarCode
    ''' <summary>
    ''' Falls back to an empty array on failure, so the Length check in btnPrint_Click never meets
    ''' Nothing.
    ''' </summary>
    Dim _barcodePars() As String

    Private Sub frmPrintBarCode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            _barcodePars = GetBarcodePars(dmsuser.BranchNo)
        Catch ex As Exception
            WriteDiagnostics("frmPrintBarCode_frmPrintBarCode_Load - Error: " & ex.Message)
            _barcodePars = New String() {}
        End Try
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        Call Populate()
    End Sub

    Private Sub Populate()
        Try
            ' Field 1 holds the part number; with none entered there is nothing to look up.
            If dms.get_data("Part", 1) = "" Then
                Exit Sub
            End If

            dms.CreateRecordOnly("PartDetails")
            ' Field 2 passes the branch number to the detail lookup.
            dms.set_data("Part", 2, , , dmsuser.BranchNo)
            dms.set_record("PartDetails", dms.CallProg("WIN.PARTS.GET.DETAIL", dms.get_record("Part")))
            ' A "0" in the first returned field marks an unknown part, so the entry is cleared and
            ' focus returns for another try.
            If dms.get_data("PartDetails", 1) = "0" Then
                clsDmsData.DmsMsgbox("Invalid Product Code!", MsgBoxStyle.Exclamation, "Invalid Product")
                dms.set_data("Part", 1, , , "")
                dms.resetrecord("Part")
                DmsTextBox1.Focus()
            End If
            ' Runs even after an invalid part, so the quantity restarts at 1 after every lookup.
            dms.set_data("Part", 3, , , "1")
        Catch ex As Exception
            WriteDiagnostics("frmPrintBarCode_Populate - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            Dim mBarCode As New frmSearchPart
            If mBarCode.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                dms.set_data("Part", 1, , , mBarCode.PartNo)
                Call Populate()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPrintBarCode_btnSearch_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            Dim _partDescription As String
            ' When field 83 is empty, the part number is used as the label description.
            If dms.get_data("PartDetails", 83) <> "" Then
                _partDescription = dms.get_data("PartDetails", 83)
            Else
                _partDescription = dms.get_data("Part", 1)
            End If

            If _barcodePars.Length > 1 Then
                Dim _partNumber As String = dms.get_data("Part", 1)
                Dim _location As String = dms.get_data("PartDetails", 34, 1)
                Dim _priceGBP As Double = dms.get_datamr2("PartDetails", 85)
                Dim _quantity As String = dms.get_datanumeric("Part", 3)
                Dim _ipoIndicator As String = dms.get_data("PartDetails", 3)

                If IsNothing(User.Diag) Then
                    ' Print without a diagnostics trace
                    PrintBarCode(_partNumber, _partDescription, _location, _priceGBP, _quantity, _ipoIndicator, _barcodePars, Nothing)
                Else
                    ' Print with the diagnostics trace
                    PrintBarCode(_partNumber, _partDescription, _location, _priceGBP, _quantity, _ipoIndicator, _barcodePars, User.Diag)
                End If
            Else
                PrintBarCode(dms.get_data("Part", 1), _partDescription, dms.get_data("PartDetails", 34, 1), dms.get_datamr2("PartDetails", 85), CInt(dms.get_datanumeric("Part", 3)), dms.get_data("PartDetails", 3))
            End If

            ' Reached only if printing raised no error; on failure the form stays open.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPrintBarCode_btnPrint_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Try
            DialogResult = DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPrintBarCode_btncancel_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
