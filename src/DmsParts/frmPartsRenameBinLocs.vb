''' <summary>
''' A Windows form that searches parts records by bin location name through a host program and then
''' renames the bins it found. Find writes the branch, the match-mode flag and the machine name into
''' the shared "data" record next to the search text in field 2. It then calls
''' WIN.SEARCH.BIN.LOCATIONS and enables GroupBox2 only when the returned count is positive. Replace
''' sends the same "data" record to WIN.REPLACE.BIN.LOCATIONS, but only if the search text and mode
''' still match the snapshot taken at the last search.
''' </summary>
Public Class frmPartsRenameBinLocs
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Snapshot of SearchCriteria from the last search. While it is Nothing, VB compares it as an
    ''' empty string, which never equals SearchCriteria's tab-containing value, so a replace before
    ''' any search is refused.
    ''' </summary>
    Private mLastSearch As String = Nothing

    Private Function SearchCriteria() As String
        ' Joins the search text and the mode flag with a tab, so search text "A1" with chkSW
        ' checked gives "A1", a tab, then "1".
        Return dms.data("data", 2, 0, 0) & vbTab & CStr(IIf(chkSW.Checked, "1", "0"))
    End Function

    ' Procedure : RecordError
    ' Purpose   : writes errors to diagnostics
    Private Sub RecordError(ByVal Ex As Exception, ByVal SubName As String)
        WriteDiagnostics("Error in frmPartsRenameBinLocs_" & SubName & ": " & Ex.Message, Nothing)
    End Sub

    Private Sub ReplaceBins()
        Try

            ' Blocks a replace when the text or the mode changed after the search, so the rename
            ' never applies to criteria nobody has searched for.
            If SearchCriteria() <> mLastSearch Then
                GroupBox2.Enabled = False
                lblInfo.Text = "The search criteria have changed. Please search again."
                Exit Sub
            End If

            lblInfo.Text = "Replacing Bin Location names..."

            ' Makes sure the "res" record exists before the host result is assigned to it.
            If Not dms.RecordExists("res") Then dms.CreateRecordOnly("res")

            dms.data("data", 1, 0, 0) = dmsuser.BranchNo
            dms.data("data", 3, 0, 0) = IIf(chkSW.Checked, "1", "0")

            Cursor.Current = Cursors.WaitCursor
            ' Sends the whole "data" record, so field 4 still holds the machine name written by
            ' the last search.
            dms.record("res") = dms.CallProg("WIN.REPLACE.BIN.LOCATIONS", dms.record("data"))
            Cursor.Current = Cursors.Default
            lblInfo.Text = "Done!"

            ' Disables the group after the replace, so a fresh search is needed before renaming
            ' again.
            GroupBox2.Enabled = False

        Catch ex As Exception
            Me.WriteDiagnostics("frmPartsRenameBinLocs_ReplaceBins - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Function PerformSearchResults() As Integer
        Try
            Dim NoOfResults As Integer = 0
            Dim strMessage As String

            ' With empty search text the function exits with its default value of 0, so the Find
            ' handler leaves GroupBox2 disabled.
            If dms.data("data", 2, 0, 0) = String.Empty Then
                DorleVo.clsDmsData.DmsMsgbox("Please enter a bin location name to search for", MsgBoxStyle.Information, "Search Parameter")
                Exit Function
            End If

            Try
                strMessage = String.Empty

                If Not dms.RecordExists("res") Then dms.CreateRecordOnly("res")

                dms.data("data", 1, 0, 0) = dmsuser.BranchNo
                dms.data("data", 3, 0, 0) = IIf(chkSW.Checked, "1", "0")
                dms.data("data", 4, 0, 0) = System.Environment.MachineName.ToString
                ' Taken before the host call, so the snapshot is kept even if the call or the
                ' parse below fails.
                mLastSearch = SearchCriteria()

                Cursor.Current = Cursors.WaitCursor
                dms.record("res") = dms.CallProg("WIN.SEARCH.BIN.LOCATIONS", dms.record("data"))
                Cursor.Current = Cursors.Default

                Try
                    ' Field 2 of "res" holds the match count. A parse failure is swallowed, which
                    ' leaves the count at 0 and strMessage empty, so the label is cleared.
                    NoOfResults = Integer.Parse(dms.data("res", 2, 0, 0))

                    If NoOfResults <= 0 Then
                        strMessage = "This search has yielded no results for bin location: " & dms.data("data", 2, 0, 0)
                    Else
                        strMessage = "This search has returned " & NoOfResults.ToString()
                        ' Chooses singular or plural wording, so a count of 1 reads "1 parts
                        ' record".
                        If NoOfResults = 1 Then strMessage &= " parts record " Else strMessage &= " parts records "
                        strMessage &= "for bin location: " & dms.data("data", 2, 0, 0)
                    End If
                Catch
                End Try

                lblInfo.Text = strMessage

            Catch ex As Exception
                RecordError(ex, "PerformSearchResults")
            End Try

            Return NoOfResults

        Catch
            Return 0
        End Try
    End Function

    Private Sub frmPartsRenameBinLocs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Creates the "data" record that later reads and writes of its fields rely on.
            If Not dms.RecordExists("data") Then dms.CreateRecordOnly("data")

            lblInfo.Text = String.Empty
        Catch ex As Exception
            WriteDiagnostics("frmPartsRenameBinLocs_frmPartsRenameBinLocs_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub dmsBtnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnFind.Click
        Try
            GroupBox2.Enabled = PerformSearchResults() > 0
        Catch ex As Exception
            WriteDiagnostics("frmPartsRenameBinLocs_dmsBtnFind_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub chkEquals_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEquals.CheckedChanged
        Try
            ' Keeps the two boxes opposite. The other box's handler then sets this box to the
            ' value it already has, so no further change event fires and the chain stops.
            chkSW.Checked = Not chkEquals.Checked
        Catch ex As Exception
            WriteDiagnostics("frmPartsRenameBinLocs_chkEquals_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub chkSW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSW.CheckedChanged
        Try
            chkEquals.Checked = Not chkSW.Checked
        Catch ex As Exception
            WriteDiagnostics("frmPartsRenameBinLocs_chkSW_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub dmsBtnReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnReplace.Click
        Try
            ReplaceBins()
        Catch ex As Exception
            WriteDiagnostics("frmPartsRenameBinLocs_dmsBtnReplace_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
