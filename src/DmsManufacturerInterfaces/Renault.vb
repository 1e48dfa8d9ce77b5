' Looks up vehicle details for the current job card over a plain TCP socket. It builds an XML
' request keyed on job card field 133 value 1 and sends it to a host and port taken from a
' per-branch parameter record. It reads the reply until the closing envelope tag arrives, saves
' the XML to a temp file and copies selected element texts into job card fields 137 and 142.
' Jobcard must be set before BvmCheck, because the request key comes from that record and the
' results are written back into it.
Option Strict Off
Option Explicit On

Imports DorleVo
Imports DmsObjects
Imports PrideRel
Imports Navigator.Core.Common.Helpers

Public Class Renault
    ''' <summary>
    ''' Holds both the branch parameter record and the job card record, so the Jobcard property and
    ''' BvmCheck work on the same data.
    ''' </summary>
    Dim dms2 As clsDmsData
    Dim dmsuser2 As User

    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub

    Public Sub New()
        dms2 = New clsDmsData
        dmsuser2 = New User(False)
    End Sub

    Public Property Jobcard() As DynamicArray
        Get
            Return dms2.record("JobCard")
        End Get
        Set(ByVal value As DynamicArray)
            ' The JobCard record entry is created before the array is stored in it, and the getter
            ' reads that same entry back.
            dms2.CreateRecordOnly("JobCard")
            dms2.record("JobCard") = value
        End Set
    End Property

    Public Sub BvmCheck()

        Try
            ' The parameter key ends with the branch number, so each branch has its own settings:
            ' field 2 is the host, 3 the port, 5 the dealer id and 6 the country.
            dms2.createrecord("RenaultParam", "PARAMETERS", "RENAULT.MCS." & dmsuser2.BranchNo)
            ' A blank host means no lookup is configured for this branch, so the job card is left
            ' untouched.
            If dms2.data("RenaultParam", 2) = "" Then
                Exit Sub
            End If
            If dms2.data("RenaultParam", 1) = "" Then
                dms2.data("RenaultParam", 1) = "dcs.renault.com"
            End If
            Using client As New System.Net.Sockets.TcpClient
            Dim brRead As String = ""
            client.Connect(dms2.data("RenaultParam", 2), dms2.datanumeric("RenaultParam", 3))
            Dim networkStream As System.Net.Sockets.NetworkStream = client.GetStream
            If networkStream.CanWrite And networkStream.CanRead Then
                ' The job card field 133 value 1 is sent twice, as the envelope key attribute and
                ' as the Clef element.
                Dim brSend As String = "<A2A service=""b24"" application=""dms"" dealerId=""" & dms2.data("RenaultParam", 5) & """ key=""" & dms2.data("JobCard", 133, 1) & """ country=""" & dms2.data("RenaultParam", 6) & """ dealerId=""" & dms2.data("RenaultParam", 5) & """>"
                brSend = brSend & "<?xml version=""1.0"" encoding=""iso-8859-1"" standalone=""no"" ?>"
                brSend = brSend & "<!DOCTYPE Request SYSTEM ""request.dtd"">"
                brSend = brSend & "<Request timestamp=""2003-07-24 16:00:00.000"">"
                brSend = brSend & "<MQ_Request option=""vin"" application=""dialogys"" version=""6.0.5"" service=""BVM"" code_service=""24"" langue=""en"">"
                brSend = brSend & "<Clef>" & dms2.data("JobCard", 133, 1) & "</Clef> " _
                                & "<CodeFormatCriteres>OF</CodeFormatCriteres>"
                brSend = brSend & "</MQ_Request> </Request></A2A>" & vbNewLine

                client.ReceiveBufferSize = 64000
                ' ASCII encoding turns any non-ASCII character in the parameters or key into a
                ' question mark.
                Dim sendBytes As [Byte]() = System.Text.Encoding.ASCII.GetBytes(brSend)
                networkStream.Write(sendBytes, 0, sendBytes.Length)
                ' VB array bounds are upper indexes, so the buffer holds 64001 bytes, while each
                ' Read asks for at most 64000.
                Dim tabline() As Byte = New Byte(client.ReceiveBufferSize) {}
                Dim q As Integer
                Dim n As Integer
                ' Reading stops once the closing tag has arrived or the connection is closed.
                Do
                    n = networkStream.Read(tabline, 0, client.ReceiveBufferSize)
                    q = q + n
                    ' Each chunk is decoded on its own and its trailing null characters are
                    ' trimmed before it is appended.
                    brRead = brRead & System.Text.Encoding.ASCII.GetString(tabline, 0, n).TrimEnd(vbNullChar)
                Loop While n > 0 AndAlso brRead.IndexOf("</A2") < 0
                ' Drops everything before the XML declaration; if no "<?" arrived, IndexOf gives
                ' -1, Remove throws, and the Catch below handles it.
                brRead = brRead.Remove(0, brRead.IndexOf("<?"))
                brRead = brRead.Replace("</A2>", "")
                ' The cleaned reply overwrites xml.xml in the temp documents folder on each call.
                Dim sw As System.IO.StreamWriter = System.IO.File.CreateText(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "xml.xml"))
                sw.Write(brRead)
                sw.Close()
                q = brRead.IndexOf("<TAPV>")
                If q > 0 Then
                    Dim b As String
                    b = brRead.Substring(q, Math.Min(9999, brRead.Length - q))
                    q = b.IndexOf(">")
                    b = b.Remove(0, q + 1)
                    q = b.IndexOf("<")
                    ' Only this value is trimmed; the other fields keep surrounding spaces.
                    dms2.data("JobCard", 137, 1) = b.Substring(0, q).Trim
                End If
                q = brRead.IndexOf("<NumeroDeFabrication>")
                If q > 0 Then
                    Dim b As String
                    b = brRead.Substring(q, Math.Min(9999, brRead.Length - q))
                    q = b.IndexOf(">")
                    b = b.Remove(0, q + 1)
                    q = b.IndexOf("<")
                    dms2.data("JobCard", 137, 2) = b.Substring(0, q)
                End If
                q = brRead.IndexOf("<NumeroDeMoteur>")
                If q > 0 Then
                    Dim b As String
                    b = brRead.Substring(q, Math.Min(9999, brRead.Length - q))
                    q = b.IndexOf(">")
                    b = b.Remove(0, q + 1)
                    q = b.IndexOf("<")
                    ' The engine number goes into field 142 rather than 137.
                    dms2.data("JobCard", 142, 1, 1) = b.Substring(0, q)
                End If
                q = brRead.IndexOf("<NumeroDeBoite>")
                If q > 0 Then
                    Dim b As String
                    b = brRead.Substring(q, Math.Min(9999, brRead.Length - q))
                    q = b.IndexOf(">")
                    b = b.Remove(0, q + 1)
                    q = b.IndexOf("<")
                    dms2.data("JobCard", 137, 7) = b.Substring(0, q)
                End If
                q = brRead.IndexOf("<DateImmatriculation>")
                If q > 0 Then
                    Dim b As String
                    b = brRead.Substring(q, Math.Min(9999, brRead.Length - q))
                    q = b.IndexOf(">")
                    b = b.Remove(0, q + 1)
                    q = b.IndexOf("<")
                    b = b.Substring(0, q)
                    ' An empty date element is skipped, so any date already in the job card is
                    ' kept.
                    If b <> "" Then
                        dms2.dataDate("JobCard", 137, 5) = b
                    End If
                End If
                q = brRead.IndexOf("<DateDeLivraison>")
                If q > 0 Then
                    Dim b As String
                    b = brRead.Substring(q, Math.Min(9999, brRead.Length - q))
                    q = b.IndexOf(">")
                    b = b.Remove(0, q + 1)
                    q = b.IndexOf("<")
                    b = b.Substring(0, q)
                    If b <> "" Then
                        dms2.dataDate("JobCard", 137, 6) = b
                    End If
                End If
            End If
            End Using
        Catch ex As Exception
            ' The message is prefixed with the method name, and whatever fields were written
            ' before the failure stay in the job card.
            WriteDiagnostics("Renault_BvmCheck - Error: " & ex.Message)
        End Try
    End Sub
End Class
