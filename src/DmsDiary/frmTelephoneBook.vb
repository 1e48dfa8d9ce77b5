' A telephone book search form. The search button packs the chosen book index, the staff number,
' the search text and the company number into a temporary record and passes it to the
' WIN.TELEPHONE.BOOK call, which fills the grid. Selecting a grid row opens an entry form typed by
' the current book, and the second button opens a blank entry form. OldSub instead fills the grid
' on the client by reading each record of the chosen file and filtering it against the search
' text.
Imports DorleVo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DmsObjects
Imports PrideRel

Friend Class frmTelephoneBook
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        TeleBook.SelectedIndex = 0

    End Sub

#End Region

    ' New screen for telephone book
    Private Sub btnSearch_Click(sender As Object, e As System.EventArgs) Handles btnSearch.Click

        Try
            ' The four fields sit at fixed positions 1 to 4 of the temporary record, so their
            ' order is what the server call receives.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, TeleBook.SelectedIndex)
            dms.set_data("tmp", 2, 0, 0, dmsuser.StaffNo)
            dms.set_data("tmp", 3, 0, 0, Search.Text)
            dms.set_data("tmp", 4, 0, 0, dmsuser.CompanyNo)
            DmsTable1.PopulateCall("WIN.TELEPHONE.BOOK", dms.get_record("tmp"))
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmTelephoneBook.btnSearch_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub OldSub()

        Try

            Dim Filedef As String = ""
            Dim wrkid As String = ""
            Dim arr As PrideRel.DynamicArray
            Dim Ok As Boolean = False

            ' Index 0 is the user's personal book, keyed by staff number, 1 the shared book, 2
            ' purchase ledger and 3 sales ledger; any other index leaves Filedef empty.
            Select Case TeleBook.SelectedIndex
                Case 0 : Filedef = "TELEPHONE.BOOK,PERSONAL." & dmsuser.StaffNo
                Case 1 : Filedef = "TELEPHONE.BOOK"
                Case 2 : Filedef = "PURCHASE.LEDGER"
                Case 3 : Filedef = "SALES.LEDGER"
            End Select

            With DmsTable1
                .Cols = 3
                .ColHeaderDesc(1) = "Name"
                ' Columns take 40, 30 and 30 percent of the grid width, truncated; a 500-pixel
                ' grid gives 200, 150 and 150.
                .ColWidth(1) = CInt(Int(DmsTable1.Width * 0.4))
                .ColHeaderDesc(2) = "Ext/Contact"
                .ColWidth(2) = CInt(Int(DmsTable1.Width * 0.3))
                .ColHeaderDesc(3) = "Telephone"
                .ColWidth(3) = CInt(Int(DmsTable1.Width * 0.3))
                .AllowManualSort = True
            End With

            dms.CreateSelectList(Filedef, "TeleList")
            dms.createrecord("TeleList", "PARAMETERS", "JUNK", clsDmsData.ReadAction.Normal)
            ' Walks every record id in the select list, loading each into the Telephone record
            ' before testing it.
            While dms.ReadNext("TeleList", wrkid)
                dms.createrecord("Telephone", Filedef, wrkid)

                Ok = True
                ' An empty search keeps every record. Otherwise a record is kept if the text
                ' occurs, case-sensitively, in field 1, 2, 5 or 8.
                If Search.Text <> "" Then
                    Ok = False
                    ' Each field check has its own Try, so a field that cannot be read just counts
                    ' as no match rather than ending the loop.
                    Try
                        If dms.get_data("Telephone", 1, 0, 0).LastIndexOf(Search.Text) >= 0 Then Ok = True
                    Catch ex As Exception
                    End Try
                    Try
                        If dms.get_data("Telephone", 2, 0, 0).LastIndexOf(Search.Text) >= 0 Then Ok = True
                    Catch ex As Exception
                    End Try
                    Try
                        If dms.get_data("Telephone", 5, 0, 0).LastIndexOf(Search.Text) >= 0 Then Ok = True
                    Catch ex As Exception
                    End Try
                    Try
                        If dms.get_data("Telephone", 8, 0, 0).LastIndexOf(Search.Text) >= 0 Then Ok = True
                    Catch ex As Exception
                    End Try
                    Try
                        ' Runs after the matches, so a record with no first telephone value is
                        ' dropped even when its name matched.
                        If dms.get_data("Telephone", 4, 1, 0) = "" Then Ok = False
                    Catch ex As Exception
                    End Try
                End If

                If Ok Then
                    Try
                        ' A fresh array per row keeps values from the previous record out of this
                        ' one.
                        arr = New PrideRel.DynamicArray
                        arr.Replace(1, dms.get_data("Telephone", 1, 0, 0))
                        arr.Replace(2, dms.get_data("Telephone", 5, 0, 0))
                        ' Subvalue marks between telephone parts become dashes so the whole number
                        ' shows in one cell.
                        arr.Replace(3, dms.get_data("Telephone", 4, 1, 0).Replace(clsDmsData.SVM, "-"))
                        DmsTable1.AddRow(arr, False, False)
                        dms.set_data("TeleList", -1, 0, 0, wrkid)
                    Catch
                    End Try
                End If


            End While
            ' Sorting happens once, after all rows are added, ordering them by name.
            DmsTable1.SortColumn(1, System.Windows.Forms.SortOrder.Ascending)

        Catch ex As Exception

            WriteDiagnostics("DmsDiary.frmTelephoneBook.OldSub - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        Try
            ' Only the personal and shared books accept new entries; for the ledger books the
            ' button does nothing.
            If TeleBook.SelectedIndex = 0 Or TeleBook.SelectedIndex = 1 Then
                Dim frm As New frmCreateTeleBookEntry
                frm.CreateNew(TeleBook.SelectedIndex)
                frm.ShowDialog()
            End If

        Catch ex As Exception

            WriteDiagnostics("DmsDiary.frmTelephoneBook.Button1_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected

        Try
            ' The row's first column supplies the entry Id. The shared book (index 1) has no
            ' branch, so selecting its rows opens nothing.
            If TeleBook.SelectedIndex = 0 Then
                Dim frm As New frmCreateTeleBookEntry
                frm.TelephoneType = frmCreateTeleBookEntry.Types.[Private]
                frm.Id = DmsTable1.get_data(RowNo, 1, 1)
                frm.ShowDialog()
            End If
            If TeleBook.SelectedIndex = 2 Then
                Dim frm As New frmCreateTeleBookEntry
                frm.TelephoneType = frmCreateTeleBookEntry.Types.PurchaseLedger
                frm.Id = DmsTable1.get_data(RowNo, 1, 1)
                frm.ShowDialog()
            End If
            If TeleBook.SelectedIndex = 3 Then
                Dim frm As New frmCreateTeleBookEntry
                frm.TelephoneType = frmCreateTeleBookEntry.Types.SalesLedger
                frm.Id = DmsTable1.get_data(RowNo, 1, 1)
                frm.ShowDialog()
            End If
        Catch ex As Exception

            WriteDiagnostics("DmsDiary.frmTelephoneBook.DmsTable1_RowSelected - Error: " & ex.Message, Nothing)

        End Try

    End Sub

End Class
