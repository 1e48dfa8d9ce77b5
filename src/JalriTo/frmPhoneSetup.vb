''' <summary>
''' Lets the user list, add, edit and remove phone extensions. Loading creates the Phone record,
''' then fills DmsReport1 through the WIN.CTI.EXTENSIONS call; closing hides the form and writes
''' that record. Selecting a row or adding opens frmPhoneExtensionSetup modally, and each edit, add
''' or removal reloads the grid afterwards. Removal uses the extension stored by the last row click.
''' </summary>
Public Class frmPhoneSetup

    Private Sub DmsLabel4_Click(sender As Object, e As EventArgs) Handles DmsLabel4.Click

    End Sub

    Private Sub tabControl_Click(sender As Object, e As EventArgs) Handles tabControl.Click

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Hide()
        dms.WriteRecord("Phone")
    End Sub

    Private Sub frmPhoneSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.createrecord("Phone", "PARAMETERS", "CTI.SETUP", clsDmsData.ReadAction.all)
        populateExtensions()
    End Sub

    Private Sub populateExtensions()
        DmsReport1.PopulateCallAsync("WIN.CTI.EXTENSIONS", Dms.record("tmp"), False)
    End Sub

    ''' <summary>
    ''' Set from column 0 of the last clicked row and read by the Remove handler.
    ''' </summary>
    Private _CurrentRow As Integer
    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2

        Dim lExtensionNo As String = DmsReport1.Item(rowNo, 0)

        Using form = New frmPhoneExtensionSetup(lExtensionNo)
            form.ShowDialog()
        End Using
        populateExtensions()
    End Sub

    Private Sub btnAddExtension_Click(sender As Object, e As EventArgs) Handles btnAddExtension.Click
        ' The new extension number is one past the highest number shown, e.g. rows "1", "2" and "5" give "6".
        Dim lHighest As Integer = 0
        For lRow As Integer = 0 To DmsReport1.VisibleRowCount - 1
            ' Val gives 0 for non-numeric text, so such rows never raise the highest; an empty
            ' grid yields 1.
            lHighest = Math.Max(lHighest, CInt(Val(DmsReport1.Item(lRow, 0))))
        Next
        Dim lExtensionNo As String = lHighest + 1
        Using form = New frmPhoneExtensionSetup(lExtensionNo)
            form.ShowDialog()
        End Using
        populateExtensions()
    End Sub

    Private Sub DmsReport1_RowClicked(rowno As Integer) Handles DmsReport1.RowClicked
        _CurrentRow = DmsReport1.Item(rowno, 0)
        Me.btnRemoveExtension.Enabled = True
    End Sub

    Private Sub btnRemoveExtension_Click(sender As Object, e As EventArgs) Handles btnRemoveExtension.Click
        dms.CreateRecordOnly("tmp")
        ' Field 1 of the tmp record carries the extension number passed to the delete call.
        dms.data("tmp", 1) = _CurrentRow
        dms.Callprog("WIN.CTI.EXTENSION.DELETE", Dms.record("tmp"))
        populateExtensions()
    End Sub
End Class
