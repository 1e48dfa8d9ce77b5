' Lets the user pick a part, by typing its number or through the parts search dialog, and loads
' its details into the "Part" record. Both routes set _partNo and call loadPart, which sends a
' request record to the server program and replaces "Part" with the reply. Saving copies "Part"
' into [record].
Imports DorleVo.DmsTextBox
Imports PrideRel.DynamicArray
Imports DmsObjects.Functions

Public Class frmAddPartEstimate
    Inherits TalvoTia.frmDmsBase

    Public [record] As PrideRel.DynamicArray
    Private _partNo = ""
    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Creating "Part" here lets the reads in txtPartNo_DmsUpdated find the record before any
        ' part is loaded.
        dms.CreateRecordOnly("Part")
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        SearchPart()
    End Sub

    Private Sub SearchPart()
        Dim Parts = LoadMeByName("DmsParts.dll", "DmsParts.Parts", Nothing)
        Parts.showPartsSearch()
        _partNo = Parts.partNo
        loadPart()
        dms.RefreshControls()
    End Sub

    Private Sub loadPart()
        ' "tmp" is recreated on each load; field 1 carries the part number, 3 the branch and 4 the
        ' staff number.
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, _partNo)
        dms.set_data("tmp", 3, 0, 0, dmsuser.BranchNo)
        dms.set_data("tmp", 4, 0, 0, dmsuser.StaffNo)
        dms.set_record("Part", dms.CallProg("WIN.PARTS.DETAILS", dms.get_record("tmp")))
        dms.RefreshControls()
    End Sub

    Private Sub txtPartNo_DmsUpdated() Handles txtPartNo.DmsUpdated
        Try
            ' An empty field 2 loads nothing.
            If (dms.get_data("Part", 2, 0, 0)) = "" Then

            Else
                _partNo = dms.get_data("Part", 2, 0, 0)
                loadPart()
                DmsTextBox2.Text = "1"

                ' A reply with "0" in field 1 opens the search dialog instead.
                If (dms.get_data("Part", 1, 0, 0)) = "0" Then
                    SearchPart()
                End If
            End If

        Catch ex As Exception
            WriteDiagnostics("frmPartsCheckGroupStock_txtPartNo_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButtonSAVE_Click(sender As Object, e As EventArgs) Handles DmsButtonSAVE.Click
        Try
            ' Any exception is swallowed, so [record] then keeps its earlier value.
            [record] = dms.get_record("Part")
        Catch ex As Exception

        End Try
    End Sub
End Class
