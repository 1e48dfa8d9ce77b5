' Imports a user-chosen price file by reading it line by line, grouping lines into records that
' each begin with a "100" line, and sending the text in batches to the WIN.IMPORT.VW.PRICE program
' through dms.CallProg. The Data record carries each batch as one AM-delimited string, and Result
' takes each call's return, so every batch overwrites the previous one. A running count appears in
' lblStatus and in a final message box, then the form closes.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports PrideRel.DynamicArray
Imports PrideRel.DynamicFile

Public Class frmVWVehiclePriceImport

    Private Sub frmVWVehiclePriceImport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ProcessXml()

    End Sub
    Private Sub DmsButton1_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton1.Click
        ' Declared outside the Try so the outer Catch can close it.
        Dim sFileOpen As IO.TextReader = Nothing
        Try
            Dim sDataBuffer As String
            Dim oError As Boolean
            Dim lCount As Integer
            Dim lCounter As Integer
            OpenFileDialog1.Filter = "Price Files|*.dat"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
            dms.CreateRecordOnly("Result")
            dms.CreateRecordOnly("Data")
            sDataBuffer = ""
            sFileOpen = IO.File.OpenText(OpenFileDialog1.FileName)
            Dim sRecord As String
            oError = False
            sRecord = ""
            Do
                Try
                    sDataBuffer = sFileOpen.ReadLine
                Catch ex As Exception
                    oError = True
                    Throw
                End Try
                If sDataBuffer Is Nothing Then Exit Do
                If sDataBuffer.StartsWith("100") Then
                    If sRecord <> "" Then
                        lCount += 1

                        ' A "100" line closes the previous record, so at 5000 the buffer holds
                        ' exactly 5000 whole records and is sent before the current line is
                        ' appended; a batch never splits a record.
                        If lCount >= 5000 Then
                            lCount = 0
                            dms.record("Data").StringVal = sRecord
                            dms.record("Result") = dms.CallProg("WIN.IMPORT.VW.PRICE", dms.record("Data"))
                            sRecord = ""
                            dms.resetrecord("Data")
                            lCounter = lCounter + 5000
                            lblStatus.Text = lCounter & " Records Imported"

                            ' Lets the status label repaint during the long loop.
                            Application.DoEvents()
                        End If
                    End If
                End If


                ' Each line, including a "100" line that starts a fresh batch, is appended with an
                ' AM separator.
                sRecord &= sDataBuffer & clsDmsData.AM

            Loop Until oError


            If sRecord <> "" Then
                dms.record("Data").StringVal = sRecord
                dms.record("Result") = dms.CallProg("WIN.IMPORT.VW.PRICE", dms.record("Data"))
                ' The last record is never closed by a later "100" line, hence the +1: a file with
                ' 3 records leaves lCount at 2 and gives a total of 3.
                lCounter = lCounter + lCount + 1
            End If

            Try
                sFileOpen.Close()
            Catch
            End Try
            DmsMsgbox(lCounter & "Records Uploaded", MsgBoxStyle.OkOnly, Nothing)
            Me.Close()
        Catch ex As Exception
            ' On failure the form stays open, and batches already sent are not undone.
            WriteDiagnostics("frmVWVehiclePriceImport_DmsButton1_Click - Error: " & ex.Message, Nothing)
            Try
                If sFileOpen IsNot Nothing Then sFileOpen.Close()
            Catch
            End Try
        End Try


    End Sub

End Class
