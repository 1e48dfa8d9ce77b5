' Asks a server program for the parts stock CSV for the current user's branch, reads the file's
' bytes back and saves them under a dated name in the temp documents folder. The button click runs
' the fetch, and the saved path is shown in lblFilename. The label's TextChanged handler enables
' the open-folder button only while a path is shown, so clearing the label after a failed write
' disables it again.
Option Explicit On
Option Strict Off

Imports DorleVo.clsDmsData
Imports System.IO
Imports System.text
Imports Navigator.Core.Common.Helpers

Public Class frmHyundaiStock

    '---------------------------------------------------------------------------------------------------------------
    'Add rescue code to retrieve file as Hyundai will not release the mechanism required to do this automatically
    'Just want a csv file that I can put into the CDK diag link.....
    'Without this file it is impossible to change all prices on a single day manually!!!!
    'Simpller is easier!

    '---------------------------------------------------------------------------------------------------------------
    Private Sub GetFile()
        dms.PleaseWait("Extracting stock data...")
        Dim bArray As Byte()
        Try
            '--------------------------------------------------------------------------------------------------------------
            dms.data("args", 1, 0, 0) = dmsuser.BranchNo
            dms.CreateRecordOnly("csv")
            ' The csv record starts empty and is then replaced by the server program's reply,
            ' whose first field holds the server-side file name that ReadFile fetches.
            dms.record("csv") = dms.callprog("WIN.HYUNDAI.PARTS.STOCK.FILE", dms.record("args"))
            Dim sFilename As String = dms.data("csv", 1, 0, 0)
            bArray = dms.ReadFile(sFilename)
        Finally
            ' The wait message is cleared even when the server call or read throws, and the
            ' exception then reaches the button handler.
            dms.PleaseWaitClear()
        End Try
        ' A zero-length result is treated as a failed extract, so the user is told and no local
        ' file is written.
        If bArray.Length = 0 Then
            DmsMsgbox("There was a problem receiving the data from the server, please contact the Navigator helpdesk for assistance", vbCritical, "Data Error")
            Exit Sub
        Else
            ' Slashes are stripped from the culture-dependent short date so that the date can sit
            ' inside a file name.
            Dim sLocalDocFile As String = "hyundai_parts_stock_" & Date.Now.ToShortDateString.Replace("/", "") & ".csv"
            Dim parts As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, sLocalDocFile)
            lblFilename.Text = parts

            '--------------------------------------------------------------------------------------------------------
            Try
                ' The old file is deleted first because OpenOrCreate does not truncate, so a
                ' shorter new extract would otherwise keep the old file's trailing bytes.
                If File.Exists(parts) Then File.Delete(parts)
                Dim ofile As New FileStream(parts, FileMode.OpenOrCreate)
                ofile.Write(bArray, 0, bArray.Length)
                ofile.Close()
                '--------------------------------------------------------------------------------------------------------
            Catch ex As Exception
                ' Clearing the label also disables the open-folder button through its TextChanged
                ' handler.
                lblFilename.Text = String.Empty
                WriteDiagnostics("frmHyundaiStock_GetFile - Error: " & ex.Message, Nothing)
                DmsMsgbox("The stock file could not be written: " & ex.Message, vbCritical, "File Error")
            End Try
        End If
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            ' Exceptions from GetFile, such as a failed server call or read, are logged here and
            ' not shown to the user.
            GetFile()
        Catch ex As Exception
            WriteDiagnostics("frmHyundaiStock_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub lblFilename_TextChanged(sender As Object, e As EventArgs) Handles lblFilename.TextChanged
        Try
            btnOpenFolder.Enabled = Not lblFilename.Text.Equals(String.Empty)
        Catch ex As Exception
            WriteDiagnostics("frmHyundaiStock_lblFilename_TextChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnOpenFolder_Click(sender As Object, e As EventArgs) Handles btnOpenFolder.Click
        Try
            ' The directory of the saved file is started, not the file itself, so the shell opens
            ' that folder.
            System.Diagnostics.Process.Start(Path.GetDirectoryName(lblFilename.Text))
        Catch ex As Exception
            WriteDiagnostics("frmHyundaiStock_btnOpenFolder_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
