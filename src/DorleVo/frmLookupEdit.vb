' Edits one lookup list stored as a record in PROFILE.TABLES, keyed by the table name given to the
' constructor. Load reads the record into the "List" buffer and populate fills the grid from it.
' Add and delete each re-read the record with a lock, change the buffer, write it back and
' repopulate. Deleted lines are kept but prefixed with "*", which populate hides. The grid's
' hidden first column carries each line's position in the record, so a clicked row maps back to
' the right stored value.
Imports System.Windows.Forms

Imports PrideRel.clsUtils

Public Class frmLookupEdit
    Inherits frmDmsBase

    ''' <summary>
    ''' Record key in PROFILE.TABLES, used by every read and write on this form.
    ''' </summary>
    Private _LookupTableName As String
    ''' <summary>
    ''' Grid row last clicked; 0 means no selection, which delete checks before locking anything.
    ''' </summary>
    Private _CurrentRow As Integer
    
    Public Sub New(ByVal LookUpTableName As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _LookupTableName = LookUpTableName
    End Sub

    ''' <summary>
    ''' On a failure the getter logs it and returns Nothing instead of throwing.
    ''' </summary>
    Public Property Description() As String
        Get
            Try
                Return lblDescription.Text

            Catch ex As Exception
                LogError("frmLookupEdit_Description - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(ByVal Value As String)
            Try
                lblDescription.Text = Value

            Catch ex As Exception
                LogError("frmLookupEdit_Description - Error: " & ex.Message)
            End Try
        End Set
    End Property

    Private Sub frmUserDefinedLookupEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Plain read without a lock, used only to fill the grid.
            dms.createrecord("List", "PROFILE.TABLES", _LookupTableName, clsDmsData.ReadAction.ReadRecord)
            populate()
        Catch ex As Exception
            LogError("frmLookupEdit_frmUserDefinedLookupEdit_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            Dim LValue As String
            Dim LValues As Integer
            Dim X As Integer


            LValue = dms.InputBox("Description", "New Line", "")
            ' Cancelling or entering nothing adds no line.
            If String.IsNullOrEmpty(LValue) Then Return


            ' Checks against every stored value, including deleted ones; because a deleted B is
            ' stored as *B, B can be added again.
            LValues = dms.Dcount("List", 1, 0)
            For X = 1 To LValues
                If LValue = dms.data("List", 1, X, 0) Then
                    clsDmsData.DmsMsgbox("Error: " & LValue & " already exists!", MsgBoxStyle.Exclamation, "Error")
                    Return
                End If
            Next

            ' Re-reads the record with a lock so the write is made against the current stored copy
            ' rather than the one loaded earlier.
            dms.createrecord("List", "PROFILE.TABLES", _LookupTableName, clsDmsData.ReadAction.ReadLockRecord)
            dms.data("List", 1, -1, 0) = LValue
            dms.WriteRecord("List")

            populate() ' reload list
        Catch ex As Exception
            LogError("frmLookupEdit_btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub populate()
        Try
            Dim X As Integer
            Dim LTotal As Integer

            ' Build the table to display the existing Lookup items
            LTotal = dms.Dcount("List", 1, 0)

            With tblList
                .Cols = 2
                ' Column 1 holds the record position and is hidden by its zero width.
                .ColWidth(1) = 0
                .ColHeaderDesc(1) = "#"
                .ColWidth(2) = 200
                .ColHeaderDesc(2) = "Description"
                .resizeTable()


                For X = 1 To LTotal
                    'Only display values that do not start with an *
                    If dms.data("List", 1, X, 0).StartsWith("*") = False Then
                        ' For stored values A, *B, C the grid gets rows (1, A) and (3, C), so grid
                        ' rows and record positions differ once a line is hidden.
                        tblList.AddRow(New String() {X, dms.data("List", 1, X, 0)}, False, False)
                    End If
                Next
            End With
        Catch ex As Exception
            LogError("frmLookupEdit_populate - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblList_RowClick(ByVal RowNo As Integer) Handles tblList.RowClick
        Try
            _CurrentRow = RowNo

        Catch ex As Exception
            LogError("frmLookupEdit_tblList_RowClick - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            'If CurrentRow = 0 then no selection has been made, dont lock record etc
            If _CurrentRow = 0 Then Return
            dms.createrecord("List", "PROFILE.TABLES", _LookupTableName, clsDmsData.ReadAction.ReadLockRecord)
            ' Takes the position from the hidden column, not the grid row: clicking row 2 in the
            ' example above marks position 3, turning C into *C.
            dms.data("List", 1, CInt(tblList.data(_CurrentRow, 1, 1)), 0) = "*" & dms.data("List", 1, CInt(tblList.data(_CurrentRow, 1, 1)), 0)
            dms.WriteRecord("List")

            populate() ' Reload list
        Catch ex As Exception
            LogError("frmLookupEdit_btnDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' Locks and writes the record back even when nothing changed, then closes only a
            ' top-level form; an embedded form stays open.
            dms.createrecord("List", "PROFILE.TABLES", _LookupTableName, clsDmsData.ReadAction.ReadLockRecord)
            dms.WriteRecord("List")

            If MyBase.TopLevel Then Me.Close()
        Catch ex As Exception
            LogError("frmLookupEdit_btnClose_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmLookupEdit_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Try
            ' When this form is embedded in another window, the button is labelled Save instead.
            If MyBase.TopLevel = False Then
                'Change text to save to enable user to click close to delete pending changes
                btnClose.Text = "Save"
            End If
        Catch ex As Exception
            LogError("frmLookupEdit_frmLookupEdit_Resize - Error: " & ex.Message)
        End Try
    End Sub

End Class
