' Shows a 20-day hire diary: each day gets a group box whose caption is a date and a small table
' of Reserved, Returns and Available counts. The form keeps its filter in the shared "GROUP"
' record (field 1 rate number, field 2 branch). populate copies the start day and that filter into
' a "tmp" record, sends it to the WIN.HIRE.DIARY program, and spreads the returned "Data" record
' over the 20 panels. The paging buttons, the two lookups and the all-groups button change the
' start day or filter and then call populate again. Entering a panel opens the agreement finder
' for that day.
Imports DorleVo

Public Class frmHireViewDiary
#Region "Initialisation"
    ''' <summary>
    ''' First day shown, as the integer day value clsDmsData.Date returns; paging adds or takes away
    ''' 20 so each page follows on from the last.
    ''' </summary>
    Private StartDate As Integer = clsDmsData.Date()
    ''' <summary>
    ''' Starts True so that the panel Enter handler opens no dialog until the first populate has
    ''' filled the panels.
    ''' </summary>
    Private _NoEvents As Boolean = True

    Public Sub New()
        MyBase.new()
        InitializeComponent()
        ' Sets the filter to the user's own branch, with no rate number in field 1.
        dms.CreateRecordOnly("GROUP")
        dms.set_data("GROUP", 2, 0, 0, dmsuser.BranchNo)
    End Sub
    Public Sub New(ByVal RateNo As String)
        MyBase.new()
        InitializeComponent()
        ' Sets the filter to the given rate number and the user's branch.
        dms.set_data("GROUP", 1, 0, 0, RateNo)
        dms.set_data("GROUP", 2, 0, 0, dmsuser.BranchNo)
    End Sub

    Private Sub frmHireViewDiary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        populate()
    End Sub

    Public Sub populate()
        ' Turns panel Enter handling off while controls are rewritten and back on at the end, so
        ' that focus moving during the refresh opens no finder dialog.
        _NoEvents = True
        dms.CreateRecordOnly("tmp")
        dms.CreateRecordOnly("Data")
        dms.set_data("tmp", 1, 0, 0, StartDate)
        ' tmp field 2 carries the branch and field 3 the rate filter, which is empty after All
        ' Groups is pressed.
        dms.set_data("tmp", 2, 0, 0, dms.get_data("GROUP", 2, 0, 0))
        dms.set_data("tmp", 3, 0, 0, dms.get_data("Group", 1, 0, 0))
        ' The program's reply replaces Data. For each day i, value i of field 1 is that day's
        ' date, and value i of fields 2, 3 and 4 are its reserved, returns and available counts.
        dms.set_record("Data", dms.CallProg("WIN.HIRE.DIARY", dms.get_record("tmp")))
        For i As Integer = 1 To 20
            gp(i).Text = dms.get_dataDate("Data", 1, i, 0)
            ' Each panel's table is set up again as two columns with blank headers before its
            ' three count rows are added.
            With tb(i)
                .Cols = 2
                .set_ColHeaderDesc(1, " ")
                .set_ColHeaderDesc(2, "  ")
                .set_ColWidth(1, 100)
                .set_ColWidth(2, 50)
                .resizeTable()
                .AddRow(New String() {"Reserved", dms.get_datanumeric("Data", 2, i, 0)}, False, False)
                .AddRow(New String() {"Returns", dms.get_datanumeric("Data", 3, i, 0)}, False, False)
                .AddRow(New String() {"Available", dms.get_datanumeric("Data", 4, i, 0)}, False, False)
            End With
        Next i

        _NoEvents = False
    End Sub
#End Region

    ''' <summary>
    ''' Maps a day number 1 to 20 to its designer group box. The Integer is compared with string
    ''' cases, so VB converts the values before matching. Any other number gets a new GroupBox that
    ''' is on no form, so text written to it is never shown. The setter ignores numbers out of
    ''' range.
    ''' </summary>
    Private Property gp(ByVal DayNo As Integer) As GroupBox
        Get
            Select Case DayNo
                Case "1"
                    Return gp1
                Case "2"
                    Return gp2
                Case "3"
                    Return gp3
                Case "4"
                    Return gp4
                Case "5"
                    Return gp5
                Case "6"
                    Return gp6
                Case "7"
                    Return gp7
                Case "8"
                    Return gp8
                Case "9"
                    Return gp9
                Case "10"
                    Return gp10
                Case "11"
                    Return gp11
                Case "12"
                    Return gp12
                Case "13"
                    Return gp13
                Case "14"
                    Return gp14
                Case "15"
                    Return gp15
                Case "16"
                    Return gp16
                Case "17"
                    Return gp17
                Case "18"
                    Return gp18
                Case "19"
                    Return gp19
                Case "20"
                    Return gp20
                Case Else
                    Return New System.Windows.Forms.GroupBox()
            End Select
        End Get
        Set(ByVal value As GroupBox)
            Select Case DayNo
                Case "1"
                    gp1 = value
                Case "2"
                    gp2 = value
                Case "3"
                    gp3 = value
                Case "4"
                    gp4 = value
                Case "5"
                    gp5 = value
                Case "6"
                    gp6 = value
                Case "7"
                    gp7 = value
                Case "8"
                    gp8 = value
                Case "9"
                    gp9 = value
                Case "10"
                    gp10 = value
                Case "11"
                    gp11 = value
                Case "12"
                    gp12 = value
                Case "13"
                    gp13 = value
                Case "14"
                    gp14 = value
                Case "15"
                    gp15 = value
                Case "16"
                    gp16 = value
                Case "17"
                    gp17 = value
                Case "18"
                    gp18 = value
                Case "19"
                    gp19 = value
                Case "20"
                    gp20 = value
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Same mapping as gp, for the day tables. The Integer loop counter becomes the strings "1" to
    ''' "20" when it is passed in. An unknown day gets a new, unattached DmsTable.
    ''' </summary>
    Private Property tb(ByVal DayNo As String) As DmsTable
        Get
            Select Case DayNo
                Case "1"
                    Return DmsTable1
                Case "2"
                    Return DmsTable2
                Case "3"
                    Return DmsTable3
                Case "4"
                    Return DmsTable4
                Case "5"
                    Return DmsTable5
                Case "6"
                    Return DmsTable6
                Case "7"
                    Return DmsTable7
                Case "8"
                    Return DmsTable8
                Case "9"
                    Return DmsTable9
                Case "10"
                    Return DmsTable10
                Case "11"
                    Return DmsTable11
                Case "12"
                    Return DmsTable12
                Case "13"
                    Return DmsTable13
                Case "14"
                    Return DmsTable14
                Case "15"
                    Return DmsTable15
                Case "16"
                    Return DmsTable16
                Case "17"
                    Return DmsTable17
                Case "18"
                    Return DmsTable18
                Case "19"
                    Return DmsTable19
                Case "20"
                    Return DmsTable20
                Case Else
                    Return New DmsTable
            End Select
        End Get
        Set(ByVal value As DmsTable)
            Select Case DayNo
                Case "1"
                    DmsTable1 = value
                Case "2"
                    DmsTable2 = value
                Case "3"
                    DmsTable3 = value
                Case "4"
                    DmsTable4 = value
                Case "5"
                    DmsTable5 = value
                Case "6"
                    DmsTable6 = value
                Case "7"
                    DmsTable7 = value
                Case "8"
                    DmsTable8 = value
                Case "9"
                    DmsTable9 = value
                Case "10"
                    DmsTable10 = value
                Case "11"
                    DmsTable11 = value
                Case "12"
                    DmsTable12 = value
                Case "13"
                    DmsTable13 = value
                Case "14"
                    DmsTable14 = value
                Case "15"
                    DmsTable15 = value
                Case "16"
                    DmsTable16 = value
                Case "17"
                    DmsTable17 = value
                Case "18"
                    DmsTable18 = value
                Case "19"
                    DmsTable19 = value
                Case "20"
                    DmsTable20 = value
            End Select
        End Set
    End Property

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        populate()
    End Sub
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Going back never goes before today. For example, a start of today+10 becomes today-10
        ' and is then clamped to today, so the diary starts on today rather than on a day that is
        ' 20 back.
        StartDate -= 20
        If StartDate < clsDmsData.Date() Then
            StartDate = clsDmsData.Date()
        End If
        populate()
    End Sub
    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        ' Going forward has no upper limit.
        StartDate += 20
        populate()
    End Sub

    ''' <summary>
    ''' Shared Enter handler for all 20 day panels. It runs only when populate is not in progress.
    ''' </summary>
    Private Sub gp1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles gp20.Enter, gp9.Enter, gp19.Enter, gp8.Enter, gp18.Enter, gp17.Enter, gp7.Enter, gp16.Enter, gp6.Enter, gp5.Enter, gp4.Enter, gp3.Enter, gp2.Enter, gp15.Enter, gp14.Enter, gp13.Enter, gp12.Enter, gp11.Enter, gp10.Enter, gp1.Enter
        If Not _NoEvents Then
            Dim sdate As String
            ' Each box's Tag is read as its 1-based position. With StartDate D, the box tagged 3
            ' gives D+2. The integer sum is stored as a string for the finder.
            sdate = StartDate + CInt(sender.tag) - 1
            ' Opens the agreement finder modally for that day and the current branch. The diary is
            ' not refreshed afterwards.
            Dim Find As New frmHireAgreementFind(sdate, dms.get_data("GROUP", 2, 0, 0))
            Find.ShowDialog()
        End If

    End Sub

    Private Sub btnAllGroups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllGroups.Click
        ' Clears the rate number in GROUP field 1, so the next diary call sends an empty field 3.
        dms.set_data("Group", 1, 0, 0, "")
        populate()
    End Sub

    ''' <summary>
    ''' Each lookup change triggers a new query with the current filter, and the start day stays the
    ''' same.
    ''' </summary>
    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged
        populate()
    End Sub
End Class
