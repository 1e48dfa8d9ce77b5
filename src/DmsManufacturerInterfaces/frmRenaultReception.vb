' Lets a user view and edit manufacturer-related fields of a job card passed in by the caller, and
' reports each change through the UpdateJobCard event so the owner can copy it back. Edit handlers
' send the whole changed field, keyed by its number (133, 137 or 142). One button opens a web page
' for the job's vehicle and sets a flag value. The other sends an XML request over TCP, pulls
' tagged values out of the reply into fields 137 and 142, then raises the event for both and
' refreshes the controls.
Imports PrideRel
Imports DmsObjects
Imports DorleVo
Imports System.Text
Public Class frmRenaultReception
    Inherits TalvoTia.frmDmsBase

    Public Event UpdateJobCard(amc As String, data As String)

    ''' <summary>
    ''' Stores the caller's array as the JobCard record without reading from storage, so all edits
    ''' work on that in-memory array.
    ''' </summary>
    Public Sub New(JobCard As DynamicArray)
        InitializeComponent()

        dms.CreateRecordOnly("JobCard")
        dms.record("JobCard") = JobCard
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated, DmsTextBox2.DmsUpdated, DmsTextBox4.DmsUpdated, _
            DmsTextBox5.DmsUpdated
        Try
            ' The field number is passed as the amc string argument, so 137 arrives as "137",
            ' together with the whole field's current data.
            RaiseEvent UpdateJobCard(137, dms.data("JobCard", 137))
        Catch ex As Exception
            WriteDiagnostics("frmRenaultReception_DmsTextBox1_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsCheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsCheckBox1.CheckedChanged
        Try
            RaiseEvent UpdateJobCard(137, dms.data("JobCard", 137))
        Catch ex As Exception
            WriteDiagnostics("frmRenaultReception_DmsCheckBox1_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmRenaultReception_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Fills the bound controls from the JobCard record that the constructor supplied.
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmRenaultReception_frmRenaultReception_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsCheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsCheckBox2.CheckedChanged
        Try
            RaiseEvent UpdateJobCard(137, dms.data("JobCard", 137))
        Catch ex As Exception
            WriteDiagnostics("frmRenaultReception_DmsCheckBox2_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated
        Try
            RaiseEvent UpdateJobCard(133, dms.data("JobCard", 133))
        Catch ex As Exception
            WriteDiagnostics("frmRenaultReception_DmsTextBox3_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnICM_Click(sender As Object, e As EventArgs) Handles btnICM.Click

        Try

            Dim proc As New Process
            ' Opens the page with field 133 as the VIN and a fixed mileage; if this throws, the
            ' flag below is not set and the user sees the message box.
            proc.Start("https://dcs.renault.com/icm/jsp/ServletLogin?VIN=" & dms.data("JobCard", 133) & "&KM=10")
            ' Value 3 of field 137 becomes "1" only after the page was started, and the event then
            ' passes the updated field to the owner.
            dms.data("JobCard", 137, 3) = "1"

            RaiseEvent UpdateJobCard(137, dms.data("JobCard", 137))

        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error: Unable to communicate with Renault!", MsgBoxStyle.Exclamation, "ICM Check")
            WriteDiagnostics("frmRenaultReception_btnICM_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox7_DmsUpdated() Handles DmsTextBox7.DmsUpdated
        Try
            RaiseEvent UpdateJobCard(142, dms.data("JobCard", 142))
        Catch ex As Exception
            WriteDiagnostics("frmRenaultReception_DmsTextBox7_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox6_DmsUpdated() Handles DmsTextBox6.DmsUpdated
        Try
            RaiseEvent UpdateJobCard(137, dms.data("JobCard", 137))
        Catch ex As Exception
            WriteDiagnostics("frmRenaultReception_DmsTextBox6_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRetrieve_Click(sender As Object, e As EventArgs) Handles btnRetrieve.Click

        Dim Site, Resultat As String
        Dim client As System.Net.Sockets.TcpClient = Nothing

        Try
            ' Parameters are read per branch: the record key ends with the user's branch number.
            dms.createrecord("RenaultParam", "PARAMETERS", "RENAULT.MCS." & dmsuser.BranchNo, clsDmsData.ReadAction.Read)

            If dms.data("RenaultParam", 1, 0, 0) = "" Then
                dms.data("RenaultParam", 1, 0, 0) = "dcs.renault.com"
            End If

            'dcs.renault.com
            'RENAULT.MCS.01

            client = New System.Net.Sockets.TcpClient
            Resultat = ""
            ' Value 2 of the parameter record is the host and value 3 the port; value 1, defaulted
            ' above, is not used for the connection.
            client.Connect(dms.data("RenaultParam", 2, 0, 0), dms.datanumeric("RenaultParam", 3, 0, 0))
            Dim byData() As Byte

            Dim ns As System.Net.Sockets.NetworkStream = client.GetStream()
            If ns.CanWrite = True And ns.CanRead = True Then

                ' The envelope takes the dealer id from parameter value 5, the country from value
                ' 6, and the key from value 1 of field 133.
                Site = "<A2A service=""b24"" application=""dms"" dealerId=""" & dms.data("RenaultParam", 5, 0, 0) & """ key=""" & dms.data("JobCard", 133, 1) & """ country=""" & dms.data("RenaultParam", 6, 0, 0) & """ dealerId=""" & dms.data("RenaultParam", 5, 0, 0) & """>"

                Site &= "<?xml version=""1.0"" encoding=""iso-8859-1"" standalone=""no"" ?>"
                Site &= "<!DOCTYPE Request SYSTEM ""request.dtd"">"
                Site &= "<Request timestamp=""2003-07-24 16:00:00.000"">"
                Site &= "<MQ_Request option=""vin"" application=""dialogys"" version=""6.0.5"" service=""BVM"" code_service=""24"" langue=""en"">"
                Site &= "<Clef>" & dms.data("JobCard", 133, 1) & "</Clef> <CodeFormatCriteres>OF</CodeFormatCriteres>"

                ' CR LF ends the request line.
                Site &= "</MQ_Request> </Request></A2A>" & Chr(13) & Chr(10)

                client.ReceiveBufferSize = 64000

                ' ASCII encoding turns any non-ASCII character in the key or parameters into '?'.
                byData = System.Text.Encoding.ASCII.GetBytes(Site)
                ns.Write(byData, 0, byData.Length)

                ' VB array bounds are inclusive, so this buffer holds 64001 bytes while each read
                ' asks for at most 64000.
                Dim bytes(client.ReceiveBufferSize) As Byte
                Dim totalbytesread As Integer


                '-- Defining the Socket Name as 'Client' 
                '-- Receive Buffer Size can be determined 
                '-- Create a byte array of size receivebuffer 
                '-- CANREAD property of the socket 
                '-- TotalBytesRead ... Used for Tracking Purpose 
                Do 'READ LOOP 
                    ' The loop stops at the reply's closing envelope tag or when the server closes the connection.
                    Dim bytesRead As Integer = ns.Read(bytes, 0, client.ReceiveBufferSize) 'Reading from the Client Socket 
                    totalbytesread = totalbytesread + client.ReceiveBufferSize 
                    ' Trailing null characters are trimmed from each chunk before it is appended.
                    Resultat += System.Text.ASCIIEncoding.ASCII.GetString(bytes, 0, bytesRead).TrimEnd(ControlChars.NullChar) 'Adding Characters into the byte-array to a string 
                    If bytesRead = 0 Then Exit Do
                Loop Until Resultat.Contains("</A2")

                ' Drops everything before the XML declaration; if "<?" is missing, IndexOf gives
                ' -1, Remove throws, and the catch only logs it.
                Resultat = Resultat.Remove(0, Resultat.IndexOf("<?"))
                Resultat = Resultat.Replace("</A2>", "")

                Dim idx As Integer
                Dim TmpStr As String
                idx = Resultat.IndexOf("<TAPV>")

                ' The test idx > 0 cannot miss a real tag, because after the trim above the text
                ' starts with "<?".
                If idx > 0 Then
                    ' Takes the rest of the reply from the tag onward.
                    TmpStr = Resultat.Substring(idx)

                    idx = TmpStr.IndexOf(">")
                    ' Cuts through the end of the opening tag. For example, "<TAPV> AB12 </TAPV>"
                    ' leaves " AB12 </TAPV>", and the next cut keeps " AB12 ".
                    TmpStr = TmpStr.Remove(0, idx + 1)

                    idx = TmpStr.IndexOf("<")
                    ' Only this value is trimmed, giving "AB12"; the other extracted values keep
                    ' their surrounding spaces.
                    dms.data("JobCard", 137, 1) = TmpStr.Substring(0, idx).Trim
                End If

                idx = Resultat.IndexOf("<NumeroDeFabrication>")

                If idx > 0 Then
                    TmpStr = Resultat.Substring(idx)

                    idx = TmpStr.IndexOf(">")
                    TmpStr = TmpStr.Remove(0, idx + 1)

                    idx = TmpStr.IndexOf("<")
                    ' If no "<" follows a tag, Substring(0, -1) throws, so later fields stay unset
                    ' and no event is raised, while values already written remain in the record.
                    dms.data("JobCard", 137, 2) = TmpStr.Substring(0, idx)
                End If

                idx = Resultat.IndexOf("<NumeroDeMoteur>")

                If idx > 0 Then
                    TmpStr = Resultat.Substring(idx)

                    idx = TmpStr.IndexOf(">")
                    TmpStr = TmpStr.Remove(0, idx + 1)

                    idx = TmpStr.IndexOf("<")
                    ' This value is written to field 142 at value 1, subvalue 1, which is why
                    ' field 142 is also reported below.
                    dms.data("JobCard", 142, 1, 1) = TmpStr.Substring(0, idx)
                End If

                idx = Resultat.IndexOf("<NumeroDeBoite>")

                If idx > 0 Then
                    TmpStr = Resultat.Substring(idx)

                    idx = TmpStr.IndexOf(">")
                    TmpStr = TmpStr.Remove(0, idx + 1)

                    idx = TmpStr.IndexOf("<")
                    dms.data("JobCard", 137, 7) = TmpStr.Substring(0, idx)
                End If


                idx = Resultat.IndexOf("<DateImmatriculation>")
                If idx > 0 Then
                    TmpStr = Resultat.Substring(idx)

                    idx = TmpStr.IndexOf(">")
                    TmpStr = TmpStr.Remove(0, idx + 1)

                    idx = TmpStr.IndexOf("<")
                    TmpStr = TmpStr.Substring(0, idx)

                    ' Empty dates are skipped so an existing date in the record is not overwritten
                    ' with blank.
                    If TmpStr <> "" Then
                        dms.dataDate("JobCard", 137, 5) = TmpStr
                    End If
                End If

                idx = Resultat.IndexOf("<DateDeLivraison>")
                If idx > 0 Then
                    TmpStr = Resultat.Substring(idx)

                    idx = TmpStr.IndexOf(">")
                    TmpStr = TmpStr.Remove(0, idx + 1)

                    idx = TmpStr.IndexOf("<")
                    TmpStr = TmpStr.Substring(0, idx)

                    If TmpStr <> "" Then
                        dms.dataDate("JobCard", 137, 6) = TmpStr
                    End If
                End If

                ' Both changed fields are sent to the owner, and the refresh then shows the new
                ' values on this form.
                RaiseEvent UpdateJobCard(137, dms.data("JobCard", 137))
                RaiseEvent UpdateJobCard(142, dms.data("JobCard", 142))
                dms.RefreshControls()

            End If

        Catch ex As Exception
            ' Retrieve failures are only logged, unlike the ICM button, which also shows a
            ' message.
            WriteDiagnostics("frmRenaultReception_btnRetrieve_Click - Error: " & ex.Message)
        Finally
            ' Runs on success and on failure, closing the connection whenever it was created.
            If client IsNot Nothing Then client.Close()
        End Try

    End Sub
End Class
