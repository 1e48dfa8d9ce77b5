' Searches vehicles through the backend program WIN.MIMETO.SEARCH.VEHICLE and lists one row per
' result, then shows detail for whichever row the user selects. The search button runs the search.
' Selecting a row sends the key fields stored in its tag to WIN.MIMETO.SEARCH.VEHICLE.ITEM and
' fills a one-row dates list and a multi-row history list from the reply. The methods share the
' dms records "searchresults", "itemargs" and "itemdata", and errors are written to diagnostics
' instead of being raised.
Imports DorleVo.clsDmsData

Public Class frmMimetoInvestigate

    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set only by the ActionList constructor; it stays Nothing when the form is built with the
    ''' parameterless constructor.
    ''' </summary>
    Private _actionList As ActionList


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal ActList As ActionList)
        ' Chaining to the parameterless constructor makes InitializeComponent run before the list
        ' is stored.
        Me.New()
        _actionList = ActList

    End Sub

    Private Sub PerformVehicleSearch()
        Try
            ' Cleared first, so a search that is skipped or fails leaves the list empty rather
            ' than showing stale rows.
            lvwSearch.Items.Clear()

            ' The backend is called only when the first field of the "search" record is non-empty;
            ' otherwise the list simply stays empty.
            If dms.data("search", 1, 0, 0) <> "" Then

                dms.record("searchresults") = dms.CallProg("WIN.MIMETO.SEARCH.VEHICLE", dms.record("search"))

                ' Each attribute of the reply is one vehicle, with its values in fields 1 to 9; a
                ' reply with three attributes gives three rows.
                For intCurrentItem As Integer = 1 To dms.DCount("searchresults", 0, 0)
                    ' A row that throws is dropped and the loop moves on to the next result.
                    Try

                        Dim ListItem As New ListViewItem(dms.data("searchresults", intCurrentItem, 2, 0))

                        ' Set the tag against the list item for later retrieval

                        ListItem.Tag = dms.data("searchresults", intCurrentItem, 1, 0) & AM
                        ListItem.Tag &= dms.data("searchresults", intCurrentItem, 9, 0) & AM
                        ListItem.Tag &= dms.data("searchresults", intCurrentItem, 8, 0)


                        ' Fill the columns with the data returned from the search
                        ListItem.SubItems.Add(dms.data("searchresults", intCurrentItem, 3, 0))
                        ListItem.SubItems.Add(dms.data("searchresults", intCurrentItem, 4, 0))
                        ListItem.SubItems.Add(dms.data("searchresults", intCurrentItem, 5, 0))

                        ' Only the exact value "1" shows as True; blank or any other value shows
                        ' False.
                        ListItem.SubItems.Add(IIf(dms.data("searchresults", intCurrentItem, 7, 0) = "1", "True", "False"))

                        lvwSearch.Items.Add(ListItem)

                    Catch

                    End Try
                Next

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoInvestigate.PerformVehicleSearch - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub frmMimetoInvestigate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Runs once on load, so the "searchresults" record exists before the first search
            ' assigns to it.
            dms.CreateRecordOnly("searchresults")


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoInvestigate.frmMimetoInvestigate_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try

            PerformVehicleSearch()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoInvestigate.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub lvwSearch_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwSearch.SelectedIndexChanged
        Try
            Dim sli As New ListViewItem

            ' Selection changes also fire when a row is deselected; in that case the detail lists
            ' keep their previous contents.
            If lvwSearch.SelectedItems.Count = 0 Then

                Exit Sub

            End If

            sli = lvwSearch.SelectedItems.Item(0)

            If IsNothing(sli) Then

                Exit Sub

            End If

            ' Both records are recreated on every selection, so no data from the previous item
            ' carries over.
            dms.CreateRecordOnly("itemargs")
            dms.CreateRecordOnly("itemdata")

            ' The tag holds search-result fields 1, 9 and 8 joined by AM, in that order, and must
            ' stay in step with what WIN.MIMETO.SEARCH.VEHICLE.ITEM reads.
            dms.record("itemargs").StringVal = sli.Tag

            dms.record("itemdata") = dms.CallProg("WIN.MIMETO.SEARCH.VEHICLE.ITEM", dms.record("itemargs"))

            lwvDates.Items.Clear()

            ' Attributes 2 to 9 of the reply form the single dates row.
            Dim lviTemp As New ListViewItem(dms.data("itemdata", 2, 0, 0))

            lviTemp.SubItems.Add(dms.data("itemdata", 3, 0, 0))
            lviTemp.SubItems.Add(dms.data("itemdata", 4, 0, 0))
            lviTemp.SubItems.Add(dms.data("itemdata", 5, 0, 0))
            lviTemp.SubItems.Add(dms.data("itemdata", 6, 0, 0))
            lviTemp.SubItems.Add(dms.data("itemdata", 7, 0, 0))
            lviTemp.SubItems.Add(dms.data("itemdata", 8, 0, 0))
            lviTemp.SubItems.Add(dms.data("itemdata", 9, 0, 0))

            lwvDates.Items.Add(lviTemp)

            lvwHistory.Items.Clear()

            ' The row count comes from attribute 17 alone, with values 16 and 18 taken at the same
            ' position. If 17 holds three values, three rows appear, and any extra values in 16 or
            ' 18 are not shown.
            For intCurrentItem As Integer = 1 To dms.DCount("itemdata", 17, 0)
                Dim lviHistory As New ListViewItem(dms.data("itemdata", 17, intCurrentItem, 0))

                lviHistory.SubItems.Add(dms.data("itemdata", 16, intCurrentItem, 0))
                lviHistory.SubItems.Add(dms.data("itemdata", 18, intCurrentItem, 0))

                lvwHistory.Items.Add(lviHistory)
            Next

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoInvestigate.lvwSearch_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try

            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoInvestigate.DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
