' Shows the company's nominal shortcuts in a report and hands back a nominal code and description
' through DialogResult and two read-only properties. Selecting a row closes the form with OK at
' once, while clicking a row only records it for the accept button. Both properties prefer typed
' values and fall back to the recorded row's columns.
Imports DorleVo.DmsReport
Public Class frmChooseShortcut
    Dim _SelectedShortCut As Integer
    Dim _Code As String
    Dim _Description As String
    Private Sub frmChooseShortcut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Populate()
    End Sub
    Private Sub Populate()
        dms.CreateRecordOnly("tmp")
        ' The company number goes into field 1 of a scratch record, which is then passed to the
        ' report's list call.
        dms.data("tmp", 1, 0, 0) = dmsuser.CompanyNo
        DmsReport1.PopulateCallAsync("WIN.NOMINAL.SHORTCUT.LIST", dms.record("tmp"), False)


    End Sub


    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected


        _SelectedShortCut = RowNo
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Public ReadOnly Property Description() As String
        Get
            If _Description <> "" Then
                Return _Description
            Else
                Return DmsReport1(_SelectedShortCut, 0)
            End If
        End Get
    End Property
    Public ReadOnly Property NominalCode() As String
        Get
            If _Code <> "" Then
                Return _Code
            Else
                ' Columns 1 to 4 of the row are joined with dots, so "A", "B", "C" and "D" give
                ' "A.B.C.D".
                Return DmsReport1(_SelectedShortCut, 1) & "." & DmsReport1(_SelectedShortCut, 2) & "." & DmsReport1(_SelectedShortCut, 3) & "." & DmsReport1(_SelectedShortCut, 4)
            End If
        End Get
    End Property

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        ' If no row has been recorded and no code was typed, the button does nothing and the form
        ' stays open.
        If _SelectedShortCut <> 0 OrElse dms.data("Code", 1, 0, 0) <> "" Then
            ' Remove drops the first three characters of the typed code, and a code
            ' shorter than three gives an empty code.
            _Code = If(Len(dms.data("Code", 1, 0, 0)) >= 3, dms.data("Code", 1, 0, 0).Remove(0, 3), "")
            _Description = dms.data("Code", 2, 0, 0)
            ' A typed code with no description uses the full typed text as the description,
            ' including its first three characters.
            If _Code <> "" And _Description = "" Then
                _Description = dms.data("Code", 1, 0, 0)
            End If
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If



    End Sub

    Private Sub DmsReport1_RowClicked(ByVal rowno As Integer) Handles DmsReport1.RowClicked
        _SelectedShortCut = rowno
    End Sub
End Class
