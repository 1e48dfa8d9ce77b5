' Edits the parts discount code records chosen through the "Data" working record and the group
' percentage table, and imports discount codes from a CSV file. A change in DmsLookup1 enables
' lookupDiscountCode and calls LoadData, which builds the record keys from attribute 1 of "Data"
' and the user's branch number. Picking a code in lookupDiscountCode then points the bound text
' boxes at one value position. btnSave writes both discount records and sets the form back to its
' state before DmsLookup1_Changed. A group row click stores the row number, and later cost or VOR
' edits use that row.
Imports System.IO
Imports DorleVo.clsDmsData
Imports System.Text.RegularExpressions
Public Class frmPartsDiscountCodeUpdate
    Private WithEvents OpenFileDialog1 As OpenFileDialog

    ''' <summary>
    ''' Row last selected in tblGroup. The cost and VOR update handlers write into this row, and it
    ''' stays 0 until a row is clicked.
    ''' </summary>
    Dim _CurrentGroupRow As Integer

    ''' <summary>
    ''' Both discount records use the same key as the lookup list. For example, if "Data" attribute
    ''' 1 is "X" and the branch is 3, the keys are "PARTS.DISCOUNT.CODESX" and
    ''' "PARTS.DISCOUNT.CODESX.3".
    ''' </summary>
    Private Sub LoadData()
        Try
            lookupDiscountCode.LookupItemName = "PARTS.DISCOUNT.CODES" & dms.data("Data", 1, 0, 0)
            ' lookupDiscountCode_DmsChanged reads this attribute as the value position for every
            ' bound text box, and btnSave clears it.
            dms.data("Data", 2, 0, 0) = 1
            dms.CreateRecord("DiscountCode", "PROFILE.TABLES", "PARTS.DISCOUNT.CODES" & dms.data("Data", 1, 0, 0), ReadAction.None)
            dms.CreateRecord("ExtDiscountCode", "PROFILE.TABLES", "PARTS.DISCOUNT.CODES" & dms.data("Data", 1, 0, 0) & "." & dmsuser.BranchNo, ReadAction.None)
            dms.CreateRecord("Groups", "PROFILE.TABLES", "PARTS.GROUPS", ReadAction.None)
            populateGroupCodes()
        Catch ex As Exception
            WriteDiagnostics("frmPartsDiscountCodeUpdate_DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Only resets the table and defines its three columns. Columns 2 and 3 are the ones that
    ''' txtGroupCost_DmsUpdated and txtGroupVor_DmsUpdated fill.
    ''' </summary>
    Private Sub populateGroupCodes()
        Try
            With tblGroup
                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = "Description"
                .ColHeaderDesc(2) = "Cost %"
                .ColHeaderDesc(3) = "Vor %"
                .ColWidth(1) = 100
                .ColWidth(2) = 25
                .ColWidth(3) = 25
                .ColJustification(2) = HorizontalAlignment.Right
                .ColJustification(3) = HorizontalAlignment.Right
                .resizeTable()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmPartsDiscountCodeUpdate_populateGroupCodes - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Every bound text box gets the same value position from "Data" attribute 2, so all of them
    ''' show the same entry. The selected code is then stored at that position in attribute 1.
    ''' </summary>
    Private Sub lookupDiscountCode_DmsChanged() Handles lookupDiscountCode.DmsChanged
        Try
            Dim VMC As Integer = dms.datanumeric("Data", 2, 0, 0)
            txt1.Vmc = VMC
            txt2.Vmc = VMC
            txt3.Vmc = VMC
            txt4.Vmc = VMC
            txt5.Vmc = VMC
            txt6.Vmc = VMC
            txt7.Vmc = VMC
            txtExt1.Vmc = VMC
            txtExt2.Vmc = VMC
            txtExt3.Vmc = VMC
            DmsTextBox4.Vmc = VMC
            DmsTextBox5.Vmc = VMC
            DmsTextBox2.Vmc = VMC
            dms.data("DiscountCode", 1, txt1.Vmc, 0) = lookupDiscountCode.SelectedItem
        Catch ex As Exception
            WriteDiagnostics("frmPartsDiscountCodeUpdate_lookupDiscountCode_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
        ' Sits outside the Try, so the controls are refreshed even if setting a position failed.
        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' Both records are written before the lookups are toggled. Disabling lookupDiscountCode makes
    ''' the user pick from DmsLookup1 again, and that pick calls LoadData.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            dms.WriteRecord("DiscountCode")
            dms.WriteRecord("ExtDiscountCode")
            DmsLookup1.Enabled = True
            lookupDiscountCode.Enabled = False
            dms.CreateRecordOnly("DiscountCode")
            dms.RefreshControls()
            dms.data("Data", 2, 0, 0) = ""
        Catch ex As Exception
            WriteDiagnostics("frmPartsDiscountCodeUpdate_btnSave_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Binds the three extended boxes to attribute 1 + "Data" attribute 3. For example, a value of
    ''' 2 selects attribute 3.
    ''' </summary>
    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged
        Try
            Dim VMC As Integer = dms.datanumeric("Data", 3, 0, 0)
            txtExt1.Amc = 1 + dms.datanumeric("Data", 3, 0, 0)
            txtExt2.Amc = 1 + dms.datanumeric("Data", 3, 0, 0)
            txtExt3.Amc = 1 + dms.datanumeric("Data", 3, 0, 0)
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmPartsDiscountCodeUpdate_DmsLookup2_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The extended table form is opened modally with attribute 1 of "Data" and the attribute that
    ''' txtExt1 is currently bound to.
    ''' </summary>
    Private Sub dmsBtnPrintDiscMatrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnPrintDiscMatrix.Click
        Try
            Dim O As New frmPartsExtendedDiscTable
            Dim F As String = DmsLookup1.Text
            Dim T As String = DmsLookup2.Text
            Dim S As String = dmsuser.StaffName
            O.franCode = dms.data("Data", 1, 0, 0)
            O.DiscCodeAtt = txtExt1.Amc
            O.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("frmPartsDiscountCodeUpdate_dmsBtnPrintDiscMatrix_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmPartsDiscountCodeUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' A fresh "Group" record takes its key from the clicked row of "Groups" attribute 1. The cost
    ''' and VOR boxes are then bound to the same row position.
    ''' </summary>
    Private Sub tblGroup_Rowclick(ByVal RowNo As Integer) Handles tblGroup.RowSelected
        Try
            _CurrentGroupRow = RowNo
            dms.CreateRecordOnly("Group")
            dms.data("Group", 1, 0, 0) = dms.data("Groups", 1, _CurrentGroupRow, 0)
            txtGroupCost.Vmc = RowNo
            txtGroupVor.Vmc = RowNo
        Catch ex As Exception
            WriteDiagnostics("frmPartsDiscountCodeUpdate_tblGroup_Rowclick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtGroupCost_DmsUpdated() Handles txtGroupCost.DmsUpdated
        Try
            ' Copies the edited "Groups" attribute 10 value for the current row into column 2 of
            ' the table.
            tblGroup.data(_CurrentGroupRow, 2, 1) = dms.datamr2("Groups", 10, _CurrentGroupRow, 0)
        Catch ex As Exception
            WriteDiagnostics("frmPartsDiscountCodeUpdate_txtGroupCost_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtGroupVor_DmsUpdated() Handles txtGroupVor.DmsUpdated
        Try
            ' Copies attribute 11 for the current row into column 3.
            tblGroup.data(_CurrentGroupRow, 3, 1) = dms.datamr2("Groups", 11, _CurrentGroupRow, 0)
        Catch ex As Exception
            WriteDiagnostics("frmPartsDiscountCodeUpdate_txtGroupVor_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing until attribute 1 of "Data" has a value. The header is read on its own first,
    ''' and the whole file is read again afterwards.
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        If Not dms.data("Data", 1, 0, 0) = "" Then
            Dim startpos As Integer
            Dim discountPos As Integer
            Dim VORPos As Integer

            OpenFileDialog1 = New OpenFileDialog
            OpenFileDialog1.Filter = ("CSV FILE| *.csv")
            OpenFileDialog1.ShowHelp = True
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim FileName As String = OpenFileDialog1.FileName
                Dim sr As New StreamReader(FileName)
                ' Matches a comma only when an even number of double quotes follows it, so commas
                ' inside quoted fields do not split the line.
                Dim Pattern As String = ",(?=([^\" & Chr(34) & "]*\" & Chr(34) & "[^\" & Chr(34) & "]*\" & Chr(34) & ")*(?![^\" & Chr(34) & "]*\" & Chr(34) & "))"
                ' An empty file gives a header of "". That header has no matching columns, so the
                ' format error is shown.
                Dim words() As String = New System.Text.RegularExpressions.Regex(Pattern).Split(If(sr.ReadLine(), ""))
                Dim ipos As Integer = 0

                'find positions of critical data
                For Each word As String In words
                    ' Positions are 1-based. For example, the header "Code,Desc,Discount" gives
                    ' startpos 1 and discountPos 3, and 0 means the column is missing. VOR is
                    ' optional.
                    ipos = ipos + 1
                    Select Case word
                        Case "Code"
                            startpos = ipos
                        Case "Discount"
                            discountPos = ipos
                        Case "VOR"
                            VORPos = ipos
                    End Select
                Next
                sr.Close()
                If startpos = 0 Or discountPos = 0 Then
                    clsDmsData.DmsMsgbox("Error in import file format - needs fields Code and Discount as minimum", MsgBoxStyle.Exclamation, "Discount Code Import")
                    Exit Sub
                End If

                'whole thing goes into the field
                sr = New StreamReader(FileName)
                Dim sVal As String
                sVal = sr.ReadToEnd
                sr.Close()
                ' CR becomes the AM separator and LF is dropped, so CRLF-terminated rows become
                ' one attribute each in a single string.
                sVal = sVal.Replace(Chr(13), AM)
                sVal = sVal.Replace(Chr(10), "")
                dms.CreateRecordOnly("Import")
                dms.data("Import", 1, 0, 0) = dms.data("Data", 1, 0, 0)
                dms.data("Import", 2, 0, 0) = sVal
                ' The import program receives the key in attribute 1 and the file rows in
                ' attribute 2. LoadData then rebuilds the records from the store.
                dms.CallProg("WIN.PARTS.IMPORT.DISCOUNT.CODE", dms.record("Import"))
                Me.ResumeLayout()
                dms.NoEvents = False
                LoadData()
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the only handler that re-enables lookupDiscountCode after a save.
    ''' </summary>
    Private Sub DmsLookup1_Changed() Handles DmsLookup1.Changed
        lookupDiscountCode.Enabled = True
        LoadData()
        DmsTextBox2.Focus()
    End Sub

    Private Sub DmsTextBox5_DmsUpdated() Handles DmsTextBox5.DmsUpdated
        Try
            ' Subvalues 1 and 2 of attribute 14 exclude each other at the position given by
            ' DmsTextBox4.Vmc. Here a non-empty subvalue 1 clears subvalue 2, and any error is
            ' ignored.
            If dms.data("DiscountCode", 14, DmsTextBox4.Vmc, 1) <> "" Then
                dms.data("DiscountCode", 14, DmsTextBox4.Vmc, 2) = ""
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles DmsTextBox4.DmsUpdated
        Try
            ' Does the reverse of DmsTextBox5_DmsUpdated: a non-empty subvalue 2 clears subvalue
            ' 1.
            If dms.data("DiscountCode", 14, DmsTextBox4.Vmc, 2) <> "" Then
                dms.data("DiscountCode", 14, DmsTextBox4.Vmc, 1) = ""
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
