' Loads two code mapping lists from a server program into two grids, lets the user add, edit and
' remove rows through dialog forms, and writes both lists back on save. On load, GetDataAndDisplay
' calls WIN.FGA.CONTACT.MAPPINGS.GET and keeps the reply in the "data" record. That record later
' supplies code descriptions from attribute 6, and it is passed, split on attribute marks, to the
' edit and add dialogs. Row clicks store the current row in iContactRow or iReasonRow for the
' remove and edit buttons, while a row selection opens the edit dialog directly. SaveData rebuilds
' a "savedata" record from the grid rows and sends it to WIN.FGA.CONTACT.MAPPINGS.SET, whose reply
' replaces "data".
Imports DorleVo

Public Class frmFgaContactMappings

    ''' <summary>
    ''' Row last clicked in the contact types grid, set by its RowClick handler and read by the edit
    ''' and remove buttons; it stays 0 until a click, and the edit button skips its call while it is
    ''' 0.
    ''' </summary>
    Dim iContactRow As Int32 = 0
    ''' <summary>
    ''' Same role as iContactRow, for the lost sale reasons grid.
    ''' </summary>
    Dim iReasonRow As Int32 = 0

    ''' <summary>
    ''' Columns are set up before GetDataAndDisplay adds any rows, so headings and widths are in
    ''' place when the grids fill.
    ''' </summary>
    Private Sub frmFgaContactMappings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetColumns()
        GetDataAndDisplay()
    End Sub

    ''' <summary>
    ''' Both grids get the same three headings, and only columns 2 and 3 get explicit widths; an
    ''' error here is logged and not rethrown, so the load goes on to fetch data.
    ''' </summary>
    Private Sub SetColumns()
        Try

            With tblContactTypes
                .ColHeaderDesc(1) = "Navigator Value"
                .ColHeaderDesc(2) = "FGA Code"
                .ColHeaderDesc(3) = "Description"
                .ColWidth(2) = 90
                .ColWidth(3) = 300
            End With

            With tblLostSaleReasons
                .ColHeaderDesc(1) = "Navigator Value"
                .ColHeaderDesc(2) = "FGA Code"
                .ColHeaderDesc(3) = "Description"
                .ColWidth(2) = 90
                .ColWidth(3) = 300
            End With

        Catch ex As Exception
            WriteDiagnostics("Error Setting Columns: " & ex.Message)
        End Try
    End Sub

    Private Sub GetDataAndDisplay()
        Dim iNumTypes As Int32
        Dim iNumLost As Int32

        ' The GET call takes an argument record, and only attribute 1 of it is filled, with a
        ' fixed literal.
        dms.CreateRecordOnly("args")
        dms.CreateRecordOnly("data")
        dms.data("args", 1) = "DUMMY"

        ' As read below, the reply holds parallel multivalue lists: attributes 1 and 2 give
        ' Navigator values and FGA codes for contact types, 3 and 4 the same for lost sale
        ' reasons, and attribute 6 holds descriptions indexed by FGA code. The row counts come
        ' from attributes 1 and 3 alone.
        dms.record("data") = dms.CallProg("WIN.FGA.CONTACT.MAPPINGS.GET", dms.record("args"))
        iNumTypes = dms.Dcount("data", 1)
        iNumLost = dms.Dcount("data", 3)

        For i As Int32 = 1 To iNumTypes
            Dim strNavVal As String = dms.data("data", 1, i, 0)
            Dim strFgaVal As String = dms.data("data", 2, i, 0)
            Dim strFgaText As String = String.Empty
            Try
                ' Example: code "12" shows value 12 of attribute 6 as its description, while "0"
                ' or a negative code is shown as "0" with "None". A code that does not parse, such
                ' as an empty one, throws, the empty Catch swallows it, and the row is still added
                ' with the raw code and an empty description.
                If Int32.Parse(strFgaVal) > 0 Then
                    strFgaText = dms.data("data", 6, Int32.Parse(strFgaVal), 0)
                Else
                    strFgaVal = "0"
                    strFgaText = "None"
                End If
            Catch
            End Try

            tblContactTypes.AddRow(New String() {strNavVal, strFgaVal, strFgaText}, False, False)
        Next

        ' Same handling as the contact type loop, reading attributes 3 and 4.
        For i As Int32 = 1 To iNumLost
            Dim strNavVal As String = dms.data("data", 3, i, 0)
            Dim strFgaVal As String = dms.data("data", 4, i, 0)
            Dim strFgaText As String = String.Empty
            Try
                If Int32.Parse(strFgaVal) > 0 Then
                    strFgaText = dms.data("data", 6, Int32.Parse(strFgaVal), 0)
                Else
                    strFgaVal = "0"
                    strFgaText = "None"
                End If
            Catch
            End Try
            tblLostSaleReasons.AddRow(New String() {strNavVal, strFgaVal, strFgaText}, False, False)
        Next
    End Sub

    Private Sub tblContactTypes_RowSelected(ByVal RowNo As Integer) Handles tblContactTypes.RowSelected
        EditContactTypes(RowNo)
    End Sub

    ''' <summary>
    ''' Opens the edit dialog with the row's current Navigator value and code and the whole "data"
    ''' record. The grid changes only when the dialog reports Saved and the code differs, and then
    ''' columns 2 and 3 are rewritten. If the new code does not parse, column 2 takes it but column
    ''' 3 keeps its old description.
    ''' </summary>
    Private Sub EditLostTypes(ByVal RowNum As Int32)
        Try
            Dim strNavValue As String = tblLostSaleReasons.data(RowNum, 1)
            Dim strFgaValue As String = tblLostSaleReasons.data(RowNum, 2)


            Dim frmEdit As New frmFiatMapsEdit
            frmEdit.NavigatorValue = strNavValue
            frmEdit.FgaValue = strFgaValue
            frmEdit.RawData = dms.record("data").StringVal.Split(clsDmsData.AM)
            frmEdit.ShowDialog()

            If frmEdit.Saved Then
                ' Comparing against the grid value leaves the description untouched when the user
                ' saves without changing the code.
                If frmEdit.FgaValue <> tblLostSaleReasons.data(RowNum, 2) Then
                    tblLostSaleReasons.data(RowNum, 2) = frmEdit.FgaValue
                    Try
                        If Int32.Parse(frmEdit.FgaValue) > 0 Then
                            tblLostSaleReasons.data(RowNum, 3) = dms.data("data", 6, Int32.Parse(frmEdit.FgaValue), 0)
                        Else
                            tblLostSaleReasons.data(RowNum, 3) = "None"
                        End If
                    Catch
                    End Try
                End If
            End If
            Try
                ' Dispose errors are swallowed so the dialog cleanup never reaches the outer
                ' handler.
                frmEdit.Dispose()
            Catch
            End Try
            frmEdit = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_EditLostTypes - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors EditLostTypes for the contact types grid, with the same Saved check, lookup in
    ''' attribute 6 and "None" for codes of 0 or below.
    ''' </summary>
    Private Sub EditContactTypes(ByVal RowNum As Int32)
        Try
            Dim strNavValue As String = tblContactTypes.data(RowNum, 1)
            Dim strFgaValue As String = tblContactTypes.data(RowNum, 2)


            Dim frmEdit As New frmFiatMapsEdit
            frmEdit.NavigatorValue = strNavValue
            frmEdit.FgaValue = strFgaValue
            frmEdit.RawData = dms.record("data").StringVal.Split(clsDmsData.AM)
            frmEdit.ShowDialog()

            If frmEdit.Saved Then
                If frmEdit.FgaValue <> tblContactTypes.data(RowNum, 2) Then
                    tblContactTypes.data(RowNum, 2) = frmEdit.FgaValue
                    Try
                        If Int32.Parse(frmEdit.FgaValue) > 0 Then
                            tblContactTypes.data(RowNum, 3) = dms.data("data", 6, Int32.Parse(frmEdit.FgaValue), 0)
                        Else
                            tblContactTypes.data(RowNum, 3) = "None"
                        End If
                    Catch
                    End Try
                End If
            End If
            Try
                frmEdit.Dispose()
            Catch
            End Try
            frmEdit = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_EditContactTypes - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblLostSaleReasons_RowSelected(ByVal RowNo As Integer) Handles tblLostSaleReasons.RowSelected
        EditLostTypes(RowNo)
    End Sub

    ''' <summary>
    ''' The add dialog starts with empty values and the full "data" record. When Saved, one row is
    ''' appended with the dialog's values. Unlike the edit path, the parse here has no inner Try, so
    ''' a non-numeric code goes to the outer Catch: it is logged, no row is added, and the Dispose
    ''' step is skipped.
    ''' </summary>
    Private Sub AddLostSaleType()
        Try
            Dim strNavValue As String = ""
            Dim strFgaValue As String = ""


            Dim frmAdd As New frmFiatMapsAdd
            frmAdd.NavigatorValue = strNavValue
            frmAdd.FgaValue = strFgaValue
            frmAdd.RawData = dms.record("data").StringVal.Split(clsDmsData.AM)
            frmAdd.ShowDialog()

            If frmAdd.Saved Then
                If Int32.Parse(frmAdd.FgaValue) > 0 Then
                    tblLostSaleReasons.AddRow(New String() {frmAdd.NavigatorValue, frmAdd.FgaValue, dms.data("data", 6, Int32.Parse(frmAdd.FgaValue), 0)}, False, False)
                Else
                    tblLostSaleReasons.AddRow(New String() {frmAdd.NavigatorValue, frmAdd.FgaValue, "None"}, False, False)
                End If
            End If
            Try
                frmAdd.Dispose()
            Catch
            End Try
            frmAdd = Nothing

        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_AddLostSaleType - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors AddLostSaleType for the contact types grid.
    ''' </summary>
    Private Sub AddContactType()
        Try
            Dim strNavValue As String = ""
            Dim strFgaValue As String = ""


            Dim frmAdd As New frmFiatMapsAdd
            frmAdd.NavigatorValue = strNavValue
            frmAdd.FgaValue = strFgaValue
            frmAdd.RawData = dms.record("data").StringVal.Split(clsDmsData.AM)
            frmAdd.ShowDialog()

            If frmAdd.Saved Then
                If Int32.Parse(frmAdd.FgaValue) > 0 Then
                    tblContactTypes.AddRow(New String() {frmAdd.NavigatorValue, frmAdd.FgaValue, dms.data("data", 6, Int32.Parse(frmAdd.FgaValue), 0)}, False, False)
                Else
                    tblContactTypes.AddRow(New String() {frmAdd.NavigatorValue, frmAdd.FgaValue, "None"}, False, False)
                End If
            End If
            Try
                frmAdd.Dispose()
            Catch
            End Try
            frmAdd = Nothing

        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_AddContactType - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a contact type.
    ''' </summary>
    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try
            AddContactType()
        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_DmsButton2_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes without calling SaveData, so grid changes since the load are not sent.
    ''' </summary>
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_DmsButton1_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton8.Click
        Try
            ' SaveData logs its own errors and rethrows them, so the form stays open when the
            ' save failed.
            SaveData()
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_DmsButton8_Click - Error: " & ex.Message)
            clsDmsData.DmsMsgbox("The mappings could not be saved: " & ex.Message, MsgBoxStyle.Exclamation, "Save")
        End Try
    End Sub

    ''' <summary>
    ''' Grid rows are written in display order, so value i of attributes 1 and 2 (or 3 and 4) comes
    ''' from the same row, and removed rows are simply absent. Example: two contact rows and one
    ''' reason row give two values in attributes 1 and 2 and one in attributes 3 and 4. Errors are
    ''' logged, then rethrown to the caller.
    ''' </summary>
    Private Sub SaveData()
        Try
            dms.CreateRecordOnly("savedata")

            With tblContactTypes
                For i As Int32 = 1 To .RowCount
                    dms.data("savedata", 1, i) = .data(i, 1)
                    dms.data("savedata", 2, i) = .data(i, 2)
                Next
            End With

            With tblLostSaleReasons
                For i As Int32 = 1 To .RowCount
                    dms.data("savedata", 3, i) = .data(i, 1)
                    dms.data("savedata", 4, i) = .data(i, 2)
                Next
            End With

            ' When the call succeeds, its reply overwrites the "data" record read at load.
            dms.record("data") = dms.CallProg("WIN.FGA.CONTACT.MAPPINGS.SET", dms.record("savedata"))
        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_SaveData - Error: " & ex.Message)
            Throw
        End Try
    End Sub

    Private Sub DmsButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton7.Click
        Try
            ' Adds a lost sale reason.
            AddLostSaleType()
        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_DmsButton7_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton3.Click
        Try
            ' Any answer other than No deletes the stored row, and the prompt shows that row's
            ' Navigator value from column 1.
            If Not clsDmsData.DmsMsgbox("Are you sure you want to remove item:" & System.Environment.NewLine & System.Environment.NewLine &
                    tblContactTypes.data(iContactRow, 1), MsgBoxStyle.YesNo, "Confirmation") = MsgBoxResult.No Then
                tblContactTypes.DeleteRow(iContactRow)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_DmsButton3_Click - Error: " & ex.Message)
        End Try
    End Sub

    'Keep track of last clicked row
    Private Sub tblContactTypes_RowClick(ByVal RowNo As Integer) Handles tblContactTypes.RowClick
        Try
            ' The stored row is what the remove and edit buttons act on, so it must follow the
            ' user's last click.
            iContactRow = RowNo
        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_tblContactTypes_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblLostSaleReasons_RowClick(ByVal RowNo As Integer) Handles tblLostSaleReasons.RowClick
        Try
            ' Stores the row for the lost sale reason remove and edit buttons.
            iReasonRow = RowNo
        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_tblLostSaleReasons_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton6.Click
        Try
            ' Any answer other than No removes the stored lost sale reason row, whose Navigator
            ' value is shown in the prompt.
            If Not clsDmsData.DmsMsgbox("Are you sure you want to remove item:" & System.Environment.NewLine & System.Environment.NewLine &
                    tblLostSaleReasons.data(iReasonRow, 1), MsgBoxStyle.YesNo, "Confirmation") = MsgBoxResult.No Then
                tblLostSaleReasons.DeleteRow(iReasonRow)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_DmsButton6_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton5.Click
        Try
            'Edit
            If iReasonRow > 0 Then
                EditLostTypes(iReasonRow)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_DmsButton5_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton4.Click
        Try
            'Edit
            If iContactRow > 0 Then
                EditContactTypes(iContactRow)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmFgaContactMappings_DmsButton4_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
