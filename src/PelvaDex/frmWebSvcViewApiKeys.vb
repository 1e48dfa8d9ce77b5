' Loading the form fetches API key data from the server and fills the lvwKeys list view with one
' row per key. Init sets "args" to 1, calls WIN.WEBSVC.INIT, and splits the reply on attribute
' marks. Field 0 is the value-mark list of function names, kept in _funclist; field 1 is the key
' count; field 2 is the key names; fields 3 onward hold one value-marked row per key. LoadKeys
' builds each row, using AllowedList to turn function numbers into names and DecodeServerAddress
' to turn hex pairs into text. Errors are written to diagnostics rather than raised.
Imports DorleVo

Public Class frmWebSvcViewApiKeys
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "
    Dim _funclist As String()

#End Region

    Private Sub frmWebSvcViewApiKeys_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Init()

    End Sub

    Private Sub Init()
        Try
            ' The records are created only when missing, so a repeat load reuses them.
            If (dms.RecordExists("args") = False) Then dms.CreateRecordOnly("args")
            If (dms.RecordExists("res") = False) Then dms.CreateRecordOnly("res")

            dms.data("args") = 1
            dms.record("res") = dms.CallProg("WIN.WEBSVC.INIT", dms.record("args"))
            WriteDiagnostics("Server Return: " & dms.record("res").StringVal)

            Dim Data() As String
            Data = dms.record("res").StringVal.Split(clsDmsData.AM)
            Dim params() As String
            params = Data(0).Split(clsDmsData.VM)
            LoadKeys(Data)
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message)

        End Try
    End Sub

    Private Sub LoadKeys(ByVal Data As String())
        Try
            Dim Counter As Integer = 0
            _funclist = Data(0).Split(clsDmsData.VM)
            Dim names As String()
            names = Data(2).Split(clsDmsData.VM)
            Dim keydata As String()
            Try
                ' A count that is not numeric falls back to zero, so no rows are added.
                Counter = Integer.Parse(Data(1))
            Catch
                Counter = 0
            End Try
            WriteDiagnostics("Number of Api Keys found on server: " & CStr(Counter))

            ' Key rows start at field 3, so a count of 2 reads fields 3 and 4, paired with names 0
            ' and 1.
            For lp As Integer = 3 To Counter + 2
                keydata = Data(lp).Split(clsDmsData.VM)
                Dim lvi As New ListViewItem(names(lp - 3))
                lvi.SubItems.Add(keydata(1))
                ' A value of "999999" is shown as "na".
                If keydata(2) = "999999" Then keydata(2) = "na"
                lvi.SubItems.Add(keydata(2))
                lvi.SubItems.Add(AllowedList(keydata(3)))
                lvi.SubItems.Add(DecodeServerAddress(keydata(0)))
                lvwKeys.Items.Add(lvi)
                lvi = Nothing
            Next
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message)
        End Try


    End Sub

    Private Function AllowedList(ByVal RecordValue As String) As String
        Try
            Dim Rtrn As String = String.Empty
            ' Each comma-separated entry is a 1-based index into _funclist, so "1,3" gives the
            ' first and third names joined by ", ". Entries that fail to parse or fall outside the
            ' list are skipped without notice.
            Dim Str As String() = RecordValue.Split(","c)
            For Each func As String In Str
                Try
                    Dim funcnum As Integer = Integer.Parse(func)
                    Dim funcname As String = _funclist(funcnum - 1)
                    If Rtrn.Length > 0 Then Rtrn &= ", "
                    Rtrn &= funcname
                Catch ex As Exception

                End Try

            Next
            Return Rtrn
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message)
            Return "Error: " & ex.Message
        End Try
    End Function

    Private Function DecodeServerAddress(ByVal Encoded As String) As String
        Try
            Dim Len As Integer = Encoded.Length()
            Dim Cnter As Integer
            Dim byte_val As Integer
            Dim rtrn As String = String.Empty

            ' Each pair of characters is read as one hex byte, so "4142" gives "AB". An odd length
            ' makes the last Substring throw, and the method then returns Nothing.
            For Cnter = 1 To Len Step 2
                byte_val = CInt(Val("&H" & Encoded.Substring(Cnter - 1, 2)))
                rtrn &= Chr(byte_val)
            Next

            Return rtrn
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message)
        End Try
        Return Nothing
    End Function
End Class
