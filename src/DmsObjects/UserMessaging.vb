Imports DorleVo

''' <summary>
''' The logged-in staff member's internal messages, as the main window's message button shows
''' them: NumberOfMessages is the count of unread messages in the inbox, read from the server
''' each time it is asked for (WIN.MESSAGE.LIST.V2, the list DmsDiary's message viewer shows:
''' <1> staff, <2> 1 = inbox; one message per attribute, value 6 the unread flag).
''' </summary>
Public Class UserMessaging

    Private ReadOnly _dms As New clsDmsData
    Private ReadOnly _staffNo As String

    Public Sub New(ByVal StaffNo As String)
        _staffNo = StaffNo
    End Sub

    Public ReadOnly Property NumberOfMessages As String
        Get
            Try
                _dms.CreateRecordOnly("MessageList")
                _dms.data("MessageList", 1, 0, 0) = _staffNo
                _dms.data("MessageList", 2, 0, 0) = "1"
                _dms.record("MessageList") = _dms.CallProg("WIN.MESSAGE.LIST.V2", _dms.record("MessageList"))
                Dim unread As Integer = 0
                For j As Integer = 1 To _dms.Dcount("MessageList")
                    Dim flag As String = _dms.data("MessageList", j, 6)
                    If flag <> "" AndAlso flag <> "0" Then unread += 1
                Next
                Return CStr(unread)
            Catch ex As Exception
                Return ""
            End Try
        End Get
    End Property
End Class
