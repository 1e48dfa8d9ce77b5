' Test form that sends the text in txtOut over TCP and shows the reply in txtIn. The host and port
' come from a parameters record loaded for the user's branch when the form loads, and load errors
' are only logged.
Imports DorleVo
Imports System.Net.Sockets
Imports frmDmsBase = TalvoTia.frmDmsBase

Public Class frmMcsTest
    Inherits TalvoTia.frmDmsBase

    Private Sub frmMcsTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Field 2 of this record is used as the host name and field 3 as the port when the
            ' button is clicked.
            dms.createrecord("RenaultParam", "PARAMETERS", "RENAULT.MCS." & frmDmsBase.dmsuser.BranchNo, clsDmsData.ReadAction.JustRead)

        Catch ex As Exception
            WriteDiagnostics("frmMcsTest_frmMcsTest_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try

            dms.PleaseWait("Sending Data....")
            txtIn.Text = ""

            Using client As New TcpClient
                client.Connect(dms.data("RenaultParam", 2, 0, 0), dms.datanumeric("RenaultParam", 3, 0, 0))

                Dim stream As NetworkStream
                stream = client.GetStream()

                If stream.CanWrite And stream.CanRead Then
                    ' Do a simple write.
                    Dim senddata As String = txtOut.Text
                    Dim sendBytes As [Byte]() = System.Text.Encoding.ASCII.GetBytes(senddata)
                    stream.Write(sendBytes, 0, sendBytes.Length)

                    ' Read the NetworkStream into a byte buffer.
                    Dim bytes(client.ReceiveBufferSize) As Byte
                    stream.Read(bytes, 0, client.ReceiveBufferSize)

                    ' Show the data received from the host.
                    Dim returndata As String = System.Text.Encoding.ASCII.GetString(bytes)
                    txtIn.Text = returndata
                End If
            End Using
            dms.PleaseWaitClear()

        Catch ex As Exception
            ' Clears the wait message on failure too, then logs the error rather than showing it
            ' to the user.
            dms.PleaseWaitClear()
            WriteDiagnostics("frmMcsTest_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
