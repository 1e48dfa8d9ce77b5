' Edits per-model discount percentages for one make at a time, using the shared "Ids" record as
' working state. On load it runs the IDS download keyed by the current staff number, then binds
' the lookup to IDS.MAKES. Choosing a make fills "Ids" from WIN.IDS.SETUP.GET, and populateTable
' shows attributes 8, 9 and 10 as model number, description and percentage. Selecting a row or
' pressing Add opens frmIdsModelDiscount, writes its result into "Ids" and redraws the table. Save
' sends the whole record to WIN.IDS.SETUP.SET and clears the loaded make.
Option Strict Off
Option Explicit On

Imports TalvoTia.frmDmsBase
Imports DorleVo.clsDmsData

Public Class frmIdsSetup

    ''' <summary>
    ''' Make whose record is loaded into "Ids"; it is set on each lookup change and cleared only by
    ''' save.
    ''' </summary>
    Dim _Make As String

    Private Sub frmIdsSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Download IDS database
            dms.PleaseWait("Initialising IDS Database...")

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dmsuser.StaffNo)
            dms.CallProg("WIN.IDS.SETUP.DOWNLOAD", dms.get_record("tmp"))

            dms.PleaseWaitClear()

            DmsLookup1.LookupItemName = "IDS.MAKES"

        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("frmIdsSetup_frmIdsSetup_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' The prompt appears whenever a make was loaded and not saved since, whether or not
            ' anything was edited.
            If _Make <> "" Then
                If DorleVo.clsDmsData.DmsMsgbox("Save Updates?", MsgBoxStyle.YesNo, "Make Updated") = MsgBoxResult.Yes Then save()
            End If

            ' The new make is read only after the optional save, because save resets "Ids" and
            ' clears _Make.
            _Make = dms.get_data("Make", 1, 0, 0)

            dms.CreateRecordOnly("Ids")
            dms.set_record("Ids", dms.CallProg("WIN.IDS.SETUP.GET", dms.get_record("Make")))

            populateTable()

            btnSave.Enabled = True
            GroupBox2.Enabled = True

        Catch ex As Exception
            WriteDiagnostics("frmIdsSetup_DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub populateTable()
        Try
            ' The row count comes from attribute 8, and each row reads attributes 8, 9 and 10 at
            ' the same value position.
            Dim Rows As Integer = dms.get_Dcount("Ids", 8, 0)

            With DmsTable1
                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = "#"
                .ColHeaderDesc(2) = "Model"
                .ColHeaderDesc(3) = "%"
                ' Column 1 keeps the model number at zero width, so RowSelected can read it while
                ' it stays hidden.
                .ColWidth(1) = 0
                .ColWidth(2) = 50
                .ColWidth(3) = 10
                .ColJustification(3) = HorizontalAlignment.Right
                .resizeTable()

                For Row As Integer = 1 To Rows
                    .AddRow(New String() {dms.get_data("Ids", 8, Row, 0), dms.get_data("Ids", 9, Row, 0), dms.get_datamr2("Ids", 10, Row, 0)}, False, False)
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmIdsSetup_populateTable - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub save()
        Try
            dms.CallProg("WIN.IDS.SETUP.SET", dms.get_record("Ids"))

            ' Clearing _Make stops the next make change from asking to save again, and
            ' RefreshControls then redraws from the reset record.
            _Make = ""
            dms.resetrecord("Ids")

            GroupBox2.Enabled = False

            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmIdsSetup_save - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        save()
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            ' Show Model Discount Form
            Dim ModelDiscount As New frmIdsModelDiscount(dms.get_data("Ids", 2, 0, 0), DmsTable1.data(RowNo, 1, 1), dms.get_data("Ids", 10, RowNo, 0))
            ModelDiscount.ShowDialog()
            ' Only the discount is written back, so the model number and description at that
            ' position stay as they were.
            dms.set_data("Ids", 10, RowNo, 0, ModelDiscount.Discount)
            Try
                ModelDiscount.Dispose()
            Catch
            Finally
                ModelDiscount = Nothing
            End Try
            populateTable()

        Catch ex As Exception
            WriteDiagnostics("frmIdsSetup_DmsTable1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Show Model Discount Form
            Dim ModelDiscount As New frmIdsModelDiscount(dms.get_data("Ids", 2, 0, 0), "", "")
            ModelDiscount.ShowDialog()

            ' locate returns 0 when the model number is not yet in attribute 8, and the entry is
            ' then appended; for example, with 4 models it goes to position 5. A model that
            ' already exists is overwritten in place rather than added twice.
            Dim Row As Integer = dms.locate("Ids", ModelDiscount.ModelNo, 8, 0)
            If Row = 0 Then Row = dms.get_Dcount("Ids", 8, 0) + 1

            dms.set_data("Ids", 8, Row, 0, ModelDiscount.ModelNo)
            dms.set_data("Ids", 9, Row, 0, ModelDiscount.ModelDesc)
            dms.set_data("Ids", 10, Row, 0, ModelDiscount.Discount)
            Try
                ModelDiscount.Dispose()
            Catch
            Finally
                ModelDiscount = Nothing
            End Try
            populateTable()

        Catch ex As Exception
            WriteDiagnostics("frmIdsSetup_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
