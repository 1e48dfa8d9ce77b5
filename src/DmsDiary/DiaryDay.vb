Imports TalvoTia
Imports DorleVo
Imports DmsObjects
Imports Navigator.Core.Common

Partial Public Class DiaryDay

    Private m_DiaryDate As String
    Private dms As New clsDmsData
    Private m_Salesman As String
    Private _Started As Boolean = False
    Private baseClass As TalvoTia.frmDmsBase

    Public Overloads Sub Start()
        Try
            'this should attempt to Populate the diary only after form_load (and, optionally,
            'initial properties set)
            If _Started Then Exit Sub
            ' Until Start runs, populatediarydate exits, so setting DiaryDate or Salesman earlier
            ' only stores the value.
            _Started = True
            Call populatediarydate()
        Catch ex As Exception
            baseClass.WriteDiagnostics("DmsDiary.DiaryDay.Start - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Public Property Salesman() As String
        Get
            ' An empty salesman defaults to the current user's staff number on first read.
            If m_Salesman = "" Then
                Dim usr As New User(False)
                m_Salesman = usr.StaffNo
            End If
            Salesman = m_Salesman
        End Get
        Set(ByVal Value As String)
            m_Salesman = Value
        End Set
    End Property

    Public Property DiaryDate() As String
        Get
            ' Stored in internal form and returned in D2 form.
            DiaryDate = dms.Oconv(m_DiaryDate, "D2")
        End Get
        Set(ByVal Value As String)
            ' A numeric value is taken as already internal and an empty one stays empty; anything
            ' else is converted with Iconv "D". An empty result skips the refresh.
            If IsNumeric(Value) OrElse Value = "" Then
                m_DiaryDate = Value
            Else
                m_DiaryDate = dms.Iconv(Value, "D")
            End If
            If m_DiaryDate <> "" Then
                Call refresh()
            End If
        End Set
    End Property

    Private Sub populatediarydate()
        Try

            'we MUST have a Diary Date AND a Salesman (refer to above for setting this)
            'Also, we do not want to 'populate' if all that's happened is the routine seeking the current salesman
            If Not _Started Then Exit Sub
            If Salesman = "999" Then Exit Sub
            dms.createrecord("tmpDiaryRecord", "PARAMETERS", "JUNK", clsDmsData.ReadAction.Create)
            ' Attribute 1 holds the salesman and attribute 2 the D2 date, as passed to
            ' WIN.POPULATE.DIARY.
            dms.data("tmpDiaryRecord", 1, 0, 0) = Salesman
            dms.data("tmpDiaryRecord", 2, 0, 0) = DiaryDate
            PopulateCall("WIN.POPULATE.DIARY", dms.record("tmpDiaryRecord"))
        Catch ex As Exception
            baseClass.WriteDiagnostics("DmsDiary.DiaryDay.populatediarydate - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub mybase_RowSelected(ByVal RowNo As Integer) Handles MyBase.RowSelected
        Try
            Dim dim1 As String

            Dim cls As New Message

            ' Column 1 of the row holds the MESSAGES key.
            dim1 = get_data(RowNo, 1, 1)
            dms.createrecord("DiaryEntry", "MESSAGES", dim1, clsDmsData.ReadAction.Read)
            Dim MessageType As String = dms.data("DiaryEntry", 1, 0, 0)

            If MessageType = "6" Then   'Demo
                cls.ViewDemoDiaryEntry(dim1)
            Else
                cls.ViewDiaryEntry(dim1)
            End If
            ' Refreshed after viewing so any change to the entry is shown.
            Me.refresh()
        Catch ex As Exception
            baseClass.WriteDiagnostics("DmsDiary.DiaryDay.mybase_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Public Sub refresh()
        Try
            myBase.NoRefresh = True

            'we MUST have a Diary Date AND a Salesman (refer to above for setting this)
            If m_DiaryDate <> "" And m_Salesman <> "" Then
                populatediarydate()
            End If
            myBase.NoRefresh = False
        Catch ex As Exception
            baseClass.WriteDiagnostics("DmsDiary.DiaryDay.refresh - Error: " & ex.Message, Nothing)
        End Try

    End Sub

End Class
