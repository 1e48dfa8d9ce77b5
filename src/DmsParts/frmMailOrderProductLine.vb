''' <summary>
''' Shows and edits one line of a mail order held in a dynamic record. The constructor stores the
''' passed record as "MailOrder", keeps a snapshot as "MailOrderBak2", and points the line's text
''' boxes at the given line number. On load, populate looks up the line's part, computes a total and
''' fills the notes table from fields 21, 22, 43 and 44 at that line. Adding a note posts it to the
''' server and also appends it locally. Closing sends the record for update only when it differs
''' from the snapshot, and selecting the group stock tab starts an asynchronous stock check for the
''' line's part.
''' </summary>
Public Class frmMailOrderProductLine

    Inherits TALVOTIA.frmDmsBase


    Private _LineNo As Integer
    Private _OrderNo As String

    Public Sub New(ByVal MailOrderRecord As PRIDEREL.DynamicArray, ByVal lineno As Integer, ByVal OrderNo As String)

        ' This call is required by the Windows Form Designer.
        Call InitializeComponent()


        dms.CreateRecordOnly("MailOrder")
        dms.set_record("MailOrder", MailOrderRecord)

        ' The snapshot is taken before any editing, so btnClose_Click can tell whether anything
        ' changed while the dialog was open.
        dms.CreateRecordOnly("MailOrderBak2")
        dms.set_record("MailOrderBak2", dms.get_record("MailOrder"))


        ' Each box gets the same Vmc as the value index _LineNo that populate and the note code
        ' pass to get_data.
        txtDateExpected.Vmc = lineno
        txtDateOrdered.Vmc = lineno
        txtDeliverDirect.Vmc = lineno
        txtOrderNo.Vmc = lineno
        txtProductCode.Vmc = lineno
        txtQtyDespatched.Vmc = lineno
        txtQtyOrdered.Vmc = lineno

        txtRetailPrice.Vmc = lineno
        txtSalePrice.Vmc = lineno

        txtSupplier.Vmc = lineno
        txtUpdatedQty.Vmc = lineno
        _LineNo = lineno
        _OrderNo = OrderNo

    End Sub

    ''' <summary>
    ''' Callers can read this after the dialog closes; after a changed close it holds the record
    ''' returned by the server update.
    ''' </summary>
    Public ReadOnly Property MailOrder() As PRIDEREL.DynamicArray
        Get
            Return dms.get_record("MailOrder")
        End Get

    End Property


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' The result is set before the comparison, so an unchanged close or a failed update
            ' still reports OK.
            Me.DialogResult = DialogResult.OK
            If dms.get_record("MailOrder").StringVal <> dms.get_record("MailOrderBak2").StringVal Then
                ' Fields 100 and 101 are written only after the comparison, so they cannot by
                ' themselves make the record look changed.
                dms.set_data("MailOrder", 100, 0, 0, _OrderNo)
                dms.set_data("MailOrder", 101, 0, 0, _LineNo)

                dms.CreateRecordOnly("Result")

                dms.set_record("MailOrder", dms.CallProg("WIN.RETAIL.MAIL.ORDER.UPDATE.LINE", dms.get_record("MailOrder")))

            End If


        Catch ex As Exception
            WriteDiagnostics("frmMailOrderProductLine_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
        ' Close sits outside the Try, so the form closes even when the update throws.
        Me.Close()
    End Sub

  
    Private Sub frmMailOrderProductLine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        populate()
    End Sub

    Private Sub populate()
        Dim i As Integer

        Try

            dms.CreateRecordOnly("tmpPart")

            ' Field 13 at this line supplies the part code, and field 3 of the request carries the
            ' user's branch.
            dms.set_data("tmpPart", 1, 0, 0, dms.get_data("MailOrder", 13, _LineNo, 0))

            dms.set_data("tmpPart", 3, 0, 0, TALVOTIA.frmDmsBase.dmsuser.BranchNo)

            dms.CreateRecordOnly("Part")
            dms.set_record("Part", dms.CallProg("WIN.PARTS.DETAILS", dms.get_record("tmpPart")))

            dms.CreateRecordOnly("Total")

            ' Total is field 15 times this line's field 19 plus field 16; for example, 2.5 × 4 + 1
            ' gives 11.
            dms.set_datanumeric("Total", 1, 0, 0, dms.get_datanumeric("MailOrder", 15, 0, 0) * dms.get_datanumeric("MailOrder", 19, _LineNo, 0) + dms.get_datanumeric("MailOrder", 16, 0, 0))

            With tblNotes

                .ClearTable()
                .Cols = 4
                .ColHeaderDesc(1) = "Note"
                .ColWidth(1) = 800
                .ColHeaderDesc(2) = "by"
                .ColWidth(2) = 100
                .ColHeaderDesc(3) = "Date"
                .ColWidth(3) = 100
                .ColHeaderDesc(4) = "Time"
                .ColWidth(4) = 100
                .resizeTable()
                ' The value count of field 21 at this line gives the number of notes, and i
                ' selects each sub-value; with no notes only the headers remain.
                For i = 1 To dms.get_Dcount("MailOrder", 21, _LineNo)
                    .AddRow(New String() {dms.get_data("MailOrder", 21, _LineNo, i), _
                    dms.get_data("MailOrder", 22, _LineNo, i), _
                    dms.get_dataDate("MailOrder", 43, _LineNo, i), _
                    dms.get_dataTime("MailOrder", 44, _LineNo, i)}, False, False)

                Next


            End With
        Catch ex As Exception
            WriteDiagnostics("frmMailOrderProductLine_populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAddNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNote.Click

        Dim Lineno As Integer
        Try
            ' An empty note does nothing.
            If dms.get_data("Note", 1, 0, 0) <> "" Then

                dms.CreateRecordOnly("NoteRecord")

                dms.set_data("NoteRecord", 1, 0, 0, _OrderNo)

                dms.set_data("NoteRecord", 2, 0, 0, _LineNo)

                dms.set_data("NoteRecord", 3, 0, 0, dms.get_data("Note", 1, 0, 0))

                dms.set_data("NoteRecord", 4, 0, 0, TALVOTIA.frmDmsBase.dmsuser.StaffNo)

                dms.set_data("NoteRecord", 5, 0, 0, DorleVo.clsDmsData.Date())

                dms.set_data("NoteRecord", 6, 0, 0, DorleVo.clsDmsData.Time())

                dms.CreateRecordOnly("Result")
                dms.set_record("Result", dms.CallProg("WIN.RETAIL.MAIL.ORDER.LINE.NOTE", dms.get_record("NoteRecord")))

                ' The note is also appended locally at count + 1 (for example, sub-value 4 when
                ' three exist), so populate shows it without a reload. This also makes MailOrder
                ' differ from the snapshot, so closing will send an update.
                Lineno = dms.get_Dcount("MailOrder", 21, _LineNo) + 1
                dms.set_data("MailOrder", 21, _LineNo, Lineno, dms.get_data("Note", 1, 0, 0))

                dms.set_data("MailOrder", 22, _LineNo, Lineno, TALVOTIA.frmDmsBase.dmsuser.StaffNo)

                dms.set_data("MailOrder", 43, _LineNo, Lineno, DorleVo.clsDmsData.Date())

                dms.set_data("MailOrder", 44, _LineNo, Lineno, DorleVo.clsDmsData.Time())
                populate()

                ' The input is cleared only after the note has been stored, ready for the next
                ' one.
                dms.resetrecord("Note")

            End If

        Catch ex As Exception
            WriteDiagnostics("frmMailOrderProductLine_btnAddNote_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Dim OrigQty As Integer

    Private Sub txtUpdatedQty_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUpdatedQty.Enter
        Try
            ' Captures this line's field 19 value at the moment the updated-quantity box gains
            ' focus.
            OrigQty = dms.get_datanumeric("MailOrder", 19, _LineNo, 0)
        Catch ex As Exception
            WriteDiagnostics("frmMailOrderProductLine_txtUpdatedQty_Enter - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub tabNotes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabNotes.Click

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedPageChanged
        Try
            ' The check runs again each time this tab is selected, rebuilding the request from
            ' field 13 and the branch.
            If TabControl1.SelectedTabPage Is tabGroupStock Then
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, dms.get_data("MailOrder", 13, _LineNo, 0))
                dms.set_data("tmp", 3, 0, 0, TALVOTIA.frmDmsBase.dmsuser.BranchNo)
                ' The call is asynchronous, so this handler returns before the report is filled.
                rptGroupStock.PopulateCallAsync("WIN.PARTS.GROUP.STOCK.CHECK", dms.get_record("tmp"), False)

            End If
        Catch ex As Exception
            WriteDiagnostics("frmMailOrderProductLine_TabControl1_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
