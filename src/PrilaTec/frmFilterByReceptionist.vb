''' <summary>
''' Lets the user pick which receptionists and desks a job list is filtered by, and returns the
''' choice as a dynamic array. The constructor stores the job list and the existing filter in dms,
''' then the Load event fills two checkable tables from branch profile records, pre-checking rows
''' already in the filter. Each check or uncheck adds or removes that row's hidden number in the
''' filter record, with receptionists in attribute 1 and desks in attribute 2. The FilterList
''' property returns the record with those edits.
''' </summary>
Public Class frmFilterByReceptionist
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal JobList As PrideRel.DynamicArray, ByVal FilterList As PrideRel.DynamicArray)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Both arrays are held in dms under fixed record names so that Populate and the row
        ' handlers can read and edit them by name.
        dms.CreateRecordOnly("JobList")
        dms.set_record("JobList", JobList)

        Dms.CreateRecordOnly("FilterList")
        Dms.set_record("FilterList", FilterList)

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub frmFilterByReceptionist_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Populate()
    End Sub

    Private Sub Populate()
        Dim sel_item As String

        Try
            With Me.dms
                ' read in a list of staff in the branch profile
                .createrecord("StaffList", "PROFILE.TABLES", CStr(6), DorleVo.clsDmsData.ReadAction.COPYBINARY)
                ' Attribute 3 of the staff record is cleared so it can mark, per staff number,
                ' whether that receptionist has already been added to the table.
                .set_data("StaffList", 3, 0, 0, "") ' set a flag to indicate if this receptionist is listed in the selected jobs

                With Me.tblReceptionists
                    .ClearTable()
                    .Cols = 2
                    .Checked = True
                    .set_ColWidth(0, 50)
                    ' Column 1 has zero width, so the staff number stays hidden and only the name
                    ' shows; the row handlers read column 1 to get the number.
                    .set_ColWidth(1, 0)
                    .set_ColHeaderDesc(1, "#")
                    .set_ColWidth(2, 200)
                    .set_ColHeaderDesc(2, "Receptionist")
                    .resizeTable()
                End With
                ' Value 3 of each job attribute holds its receptionist's staff number; non-numeric
                ' entries, such as blanks, are skipped.
                For counter As Integer = 3 To .Dcount("JobList", 0, 0)
                    sel_item = .get_data("JobList", counter, 3, 0)   ' select the receptionist for each job
                    If IsNumeric(sel_item) Then
                        ' The flag stops duplicates: if jobs at attributes 3 and 5 both name staff
                        ' 12, the first sets value 12 of attribute 3 to "1" and adds one row, and
                        ' the second finds "1" and adds nothing.
                        If .get_data("StaffList", 3, CInt(sel_item), 0) = "" Then
                            .set_data("StaffList", 3, CInt(sel_item), 0, "1")    ' set the flag to indicate that this receptionist is in the selected jobs
                            Me.tblReceptionists.AddRow({sel_item, .get_data("StaffList", 1, CInt(sel_item), 0)}, False, False)
                            If .locate("FilterList", sel_item, 1, 0) Then
                                ' The row just added is the last one, so RowCount addresses it;
                                ' receptionists already in attribute 1 of the filter start
                                ' checked.
                                Me.tblReceptionists.RowChecked(Me.tblReceptionists.RowCount) = True
                            End If
                        End If
                    End If
                Next

                ' Now build a list of Desks
                .createrecord("DeskList", "PROFILE.TABLES", "WORKSHOP.DESKS." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.COPYBINARY)

                With Me.tblDesks
                    .ClearTable()
                    .Cols = 2
                    .Checked = True
                    .set_ColWidth(0, 50)
                    .set_ColWidth(1, 0)
                    .set_ColWidth(2, 200)
                    .set_ColHeaderDesc(1, "#")
                    .set_ColHeaderDesc(2, "Desk")
                    .resizeTable()
                End With
                ' Desks have no stored number, so a desk's position in attribute 1 of the desk
                ' record serves as both its hidden row number and its key in attribute 2 of the
                ' filter.
                For counter As Integer = 1 To .Dcount("DeskList", 1, 0)
                    Me.tblDesks.AddRow({CType(counter, String), .get_data("DeskList", 1, counter, 0)}, False, False)
                    If .locate("FilterList", CType(counter, String), 2, 0) Then
                        Me.tblDesks.RowChecked(Me.tblDesks.RowCount) = True
                    End If
                Next
            End With

        Catch ex As System.Exception
            WriteDiagnostics("frmFilterByReceptionist.vb_Populate" & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblReceptionists_RowSelected(ByVal RowNo As Integer) Handles tblReceptionists.RowSelected
        Try
            ' The hidden staff number from column 1, not the name, is written to attribute 1 of
            ' the filter at value position -1.
            dms.set_data("FilterList", 1, -1, 0, Me.tblReceptionists.get_data(RowNo, 1, 1))

        Catch ex As System.Exception
            WriteDiagnostics("frmFilterByReceptionist.vb_tblReceptionists_RowSelected" & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblReceptionists_RowdeSelected(ByVal rowno As Integer) Handles tblReceptionists.RowDeselected
        Dim CurrentItem As String
        Dim item As Integer
        Try
            With Me.dms
                CurrentItem = Me.tblReceptionists.get_data(rowno, 1, 1)
                ' locate returns the value's position, or zero when it is absent, so the delete
                ' runs only for a number actually in the filter.
                item = .locate("FilterList", CurrentItem, 1, 0)
                If item Then .Delete("FilterList", 1, item, 0)
            End With
        Catch ex As System.Exception
            WriteDiagnostics("frmFilterByReceptionist.vb_tblReceptionists_RowdeSelected" & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblDesks_RowSelected(ByVal RowNo As Integer) Handles tblDesks.RowSelected
        Try
            dms.set_data("FilterList", 2, -1, 0, Me.tblDesks.get_data(RowNo, 1, 1))
        Catch ex As System.Exception
            WriteDiagnostics("frmFilterByReceptionist.vb_tblDesks_RowSelected" & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblDesks_RowdeSelected(ByVal rowno As Integer) Handles tblDesks.RowDeselected
        Dim CurrentItem As String
        Dim item As Integer
        Try
            With Me.dms
                CurrentItem = Me.tblDesks.get_data(rowno, 1, 1)
                ' Same as receptionists but on attribute 2, which holds desk positions.
                item = .locate("FilterList", CurrentItem, 2, 0)
                If item Then .Delete("FilterList", 2, item, 0)
            End With
        Catch ex As System.Exception
            WriteDiagnostics("frmFilterByReceptionist.vb_tblDesks_RowdeSelected" & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property FilterList() As PrideRel.DynamicArray
        Get
            ' Reads the record at call time, so it reflects every check and uncheck made so far.
            FilterList = dms.get_record("FilterList")
        End Get
    End Property

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedPageChanged

    End Sub
End Class
