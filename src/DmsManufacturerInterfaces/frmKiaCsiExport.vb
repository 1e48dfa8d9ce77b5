' Lets a user run a Kia CSI extract for their branch and save it as a CSV file. On load, the
' branch's parameter record is read into the "Data" buffer and fields 3 and 4 are advanced. On
' Run, that record is saved, passed to an extract program, and the returned lines are written to a
' file that is then opened.
Imports System.IO
Imports DorleVo
Imports TalvoTia.frmDmsBase

''' <summary>
''' Form to export Kia CSI files.
''' </summary>
Public Class frmKiaCsiExport

    Private Sub frmKiaCsiExport_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The record key includes the branch number, so each branch keeps its own export
            ' parameters.
            dms.createrecord("Data", "PARAMETERS", "KIA.CSI.EXPORT." & dmsuser.BranchNo, clsDmsData.ReadAction.NoLocks)
            ' A blank field 3 leaves both fields unchanged; otherwise each advances by 7, and the
            ' saved value is the base for the next load.
            If dms.get_data("Data", 3) <> "" Then
                dms.set_datanumeric("Data", 3, , , dms.get_datanumeric("Data", 3) + 7)
                dms.set_datanumeric("Data", 4, , , dms.get_datanumeric("Data", 4) + 7)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmKiaCsiExport_frmKiaCsiExport_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRun_Click(sender As System.Object, e As System.EventArgs) Handles btnRun.Click
        Try
            dms.pleasewait("Creating Report")
            dms.writerecord("Data")
            dms.CreateRecordOnly("tmp")
            dms.set_data("Data", 5, , , dmsuser.BranchNo)
            ' Field 5 carries the branch into the extract program, and its returned record fills
            ' "tmp" with one output line per field.
            dms.set_record("tmp", dms.CallProg("WIN.KIA.EXTRACT.CSI", dms.get_record("data")))

            ' Month and day are padded to two digits; for example, month 3 becomes "03".
            Dim fn As String = String.Format("CSIAFTERSALES_{0}{1}{2}{3}.csv", dms.get_data("Data", 1), Now.Year, Format(Now.Month, "00"), Format(Now.Day, "00"))
            Dim fname As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, fn)
            ' Delete the file.
            Try : File.Delete(fname) : Catch : End Try
            Dim enc As New System.Text.ASCIIEncoding
            ' FileMode.CreateNew throws if the file exists, which is why the delete is tried
            ' first.
            Using mFile As FileStream = File.Open(fname, FileMode.CreateNew)
                Dim vec As Integer = dms.get_Dcount("tmp")
                Dim x As Integer
                Dim s, st As String
                ' encode the String into a byte array
                Dim bytes() As Byte
                st = ""
                For x = 1 To vec
                    s = dms.get_data("tmp", x)
                    st = st & s & vbCrLf
                Next
                ' ASCII encoding turns each non-ASCII character into "?".
                bytes = enc.GetBytes(st)
                'write the byte array into the stream
                mFile.Write(bytes, 0, bytes.Length)
                'close the stream
                mFile.Close()
            End Using
            ' Open the file.
            Try : System.Diagnostics.Process.Start(fname) : Catch : End Try
            dms.pleaseWaitClear()
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmKiaCsiExport_btnRun_Click - Error: " & ex.Message)
            dms.pleaseWaitClear()
            clsDmsData.DmsMsgbox("The export could not be created: " & ex.Message, MsgBoxStyle.Exclamation, "Kia CSI Export")
        End Try
    End Sub

End Class
