' A pop-up form that opens just below the text box that created it and lets the user build a
' dot-separated nominal code, which the caller reads through NominalCode. On load it fills a
' shortcut table and the branch, department and type pickers from server calls keyed by the user's
' company number. The code can come from a clicked shortcut row, or from the fields of the
' "NomCode" record joined when OK is pressed. When the box type allows it, an advanced dialog can
' replace that whole record. A value typed into field 4 is looked up, and the result table decides
' the code and the type held in field 3.
Imports DevExpress.XtraEditors

Friend Class frmNominalCode
    Inherits frmDmsBase

    ''' <summary>
    ''' Set only by the constructor, from the text box's data type; it decides on load whether the
    ''' advanced button is shown.
    ''' </summary>
    Dim _Advanced As Boolean = False
    ''' <summary>
    ''' Filled by a shortcut selection or by the OK button, then read by the caller through
    ''' NominalCode after the form closes.
    ''' </summary>
    Dim m_NominalCode As String
    Dim SelectedShortCut As Integer
    ''' <summary>
    ''' Parallel arrays: entry i of a description array belongs to entry i of the matching code
    ''' array.
    ''' </summary>
    Dim DeptDescriptions(), DeptCodes() As String
    Dim BranchDescriptions(), BranchCodes() As String
    Dim TypeDescriptions(), TypeCodes() As String

    Public Sub New(ByVal tb As DmsTextBox)
        MyBase.New()

        InitializeComponent()
        ' Converts the box's bottom-left corner to screen coordinates, so the form's top-left sits
        ' directly under the box.
        With tb.PointToScreen(New Point(0, 0 + tb.Height))
            Me.Left = .X
            Me.Top = .Y
        End With

        If tb.Type = DmsTextBox.DataType.NominalCodeComplete Or tb.Type = DmsTextBox.DataType.NominalCodeCompleteAllowCrossCompany Then
            _Advanced = True
        Else
            _Advanced = False
        End If


    End Sub


    Private Sub frmNominalCode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If _Advanced Then
                btnAdvanced.Visible = True
            Else
                btnAdvanced.Visible = False
            End If

            ' This is an Async Sub, so Load carries on once the first Await starts, and errors
            ' inside it are logged there, not by this handler.
            PopulateNominalTables()



        Catch ex As Exception
            LogError("frmNominalCode_frmNominalCode_Load - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub tblShortcuts_RowClick(ByVal RowNo As Integer)
        Try
            SelectedShortCut = RowNo
            btnSelectShortcut.Enabled = True
        Catch ex As Exception
            LogError("frmNominalCode_tblShortcuts_RowClick - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub tblShortcuts_RowSelected(ByVal RowNo As Integer) Handles tblShortCuts.RowSelected
        Try
            ' Joins columns 1 to 4 with dots and skips column 5. For example, a row of "01", "20",
            ' "A" and "4000" gives "01.20.A.4000".
            m_NominalCode = tblShortCuts(RowNo, 1) + "." + tblShortCuts(RowNo, 2) + "." + tblShortCuts(RowNo, 3) + "." + tblShortCuts(RowNo, 4)
            ' Column 6 is appended as a fifth part only when it is not empty.
            If tblShortCuts(RowNo, 6) <> "" Then m_NominalCode += "." + tblShortCuts(RowNo, 6)
            Me.Close()
        Catch ex As Exception
            LogError("frmNominalCode_tblShortcuts_RowSelected - Error: " + ex.Message)
        End Try
    End Sub


    Public ReadOnly Property NominalCode() As String
        Get
            Return m_NominalCode
        End Get
    End Property

    Private Sub btnSelectShortcut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectShortcut.Click
        Me.Close()
    End Sub

    Private Sub tabBuild_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabBuild.Click

    End Sub

    Private Sub tblShortcuts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' Dcount gives the number of fields in NomCode, and each numeric field is appended
            ' with a dot between fields but not after the last. For example, fields 1, 2 and 3
            ' give "1.2.3".
            Dim intDcount As Integer = dms.Dcount("NomCode", 0, 0)
            For iCount As Integer = 1 To intDcount
                m_NominalCode += CStr(dms.datanumeric("NomCode", iCount, 0, 0))
                If iCount <> intDcount Then m_NominalCode += "."
            Next
            Me.Close()
        Catch ex As Exception
            LogError("frmNominalCode_btnOk_Click - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub txtNomCode_DmsUpdated() Handles txtNomCode.DmsUpdated
        Try
            ' An empty field 4 means there is nothing to look up.
            If dms.data("NomCode", 4, 0, 0) = "" Then
                Return
            End If
            ' The temporary record carries the typed value as the lookup's only parameter.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dms.data("NomCode", 4, 0, 0)


            tabNom.PopulateCallWaiting("WIN.NOM.CODE.LOOKUP", dms.record("tmp"))

            ' With exactly one match, the code takes the match's column 1 value, the label takes
            ' its description and field 3 is checked against its allowed types. With none or
            ' several matches, the table is shown and field 4 is cleared so a row must be picked.
            If tabNom.RowCount = 1 Then
                dms.data("NomCode", 4, 0, 0) = tabNom.data(1, 1, 1)
                labNomDesc.Text = tabNom.data(1, 2, 1)
                checkType(tabNom.data(1, 3, 1))
            Else
                tabNom.Visible = True
                dms.data("NomCode", 4, 0, 0) = ""
            End If
        Catch ex As Exception
            LogError("frmNominalCode_txtNomCode_DmsUpdated - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub tabNom_RowSelected(ByVal RowNo As Integer) Handles tabNom.RowSelected
        Try
            ' Unlike the single-match path, a picked row sets the code and type but leaves the
            ' description label unchanged.
            dms.data("NomCode", 4, 0, 0) = tabNom.data(RowNo, 1, 1)
            checkType(tabNom.data(RowNo, 3, 1))
        Catch ex As Exception
            LogError("frmNominalCode_tabNom_RowSelected - Error: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' TypeList is comma-separated. A single value always replaces field 3. With a list, the
    ''' current type is kept if it is listed and otherwise becomes the first entry. For "P,B",
    ''' current "B" stays "B", while "X" or an empty value becomes "P".
    ''' </summary>
    Private Sub checkType(ByVal TypeList As String)
        Try

            If TypeList.IndexOf(",") = -1 Then
                dms.data("NomCode", 3, 0, 0) = TypeList
            Else

                Dim TypeArray() As String = TypeList.Split(","c)
                If dms.data("NomCode", 3, 0, 0) = "" Then
                    dms.data("NomCode", 3, 0, 0) = TypeArray(0)
                Else

                    For Each NomType As String In TypeArray
                        If dms.data("NomCode", 3, 0, 0) = NomType Then Return
                    Next

                    dms.data("NomCode", 3, 0, 0) = TypeArray(0)
                End If
            End If
        Catch ex As Exception
            LogError("frmNominalCode_checkType - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub btnAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdvanced.Click
        Try
            ' The dialog starts from the current NomCode record, and after it closes its result
            ' replaces the whole record.
            Using frm As New frmNominalCodeAdvanced(dms.record("NomCode"))
                frm.ShowDialog()

                dms.record("NomCode") = frm.NominalCode
            End Using
        Catch ex As Exception
            LogError("frmNominalCode_btnAdvanced_Click - Error: " + ex.Message)
        End Try
    End Sub


#Region "Procedures"

    Private Async Sub PopulateNominalTables()
        Try
            dms.CreateRecordOnly("NominalTables")
            dms.CreateRecordOnly("Temp")
            ' The company number is the only parameter for both server calls.
            dms.data("Temp", 1, 0, 0) = dmsuser.CompanyNo

            Await tblShortCuts.PopulateCallAsync("WIN.NOMINAL.SHORTCUT.LIST", dms.record("Temp"), False)
            tblShortCuts.DataSource.Sort = "Description"
            dms.CreateRecordOnly("Temp")
            dms.data("Temp", 1, 0, 0) = dmsuser.CompanyNo
            ' NominalTables holds three multivalued pairs: fields 1 and 2 hold branch descriptions
            ' and codes, 3 and 4 hold departments, and 5 and 6 hold types.
            dms.record("NominalTables") = dms.CallProg("WIN.NOMINAL.TABLES", dms.record("Temp"))
            ' ReDim takes an upper bound, hence the minus one. A count of 0 gives an empty array.
            ReDim BranchDescriptions(dms.Dcount("NominalTables", 1, 0) - 1)
            ReDim BranchCodes(dms.Dcount("NominalTables", 1, 0) - 1)
            ReDim DeptDescriptions(dms.Dcount("NominalTables", 3, 0) - 1)
            ReDim DeptCodes(dms.Dcount("NominalTables", 3, 0) - 1)
            ReDim TypeDescriptions(dms.Dcount("NominalTables", 5, 0) - 1)
            ReDim TypeCodes(dms.Dcount("NominalTables", 5, 0) - 1)
            For iCount As Integer = 1 To dms.Dcount("NominalTables", 1, 0)
                ' Record values are numbered from 1 while the arrays start at 0.
                BranchDescriptions(iCount - 1) = dms.data("NominalTables", 1, iCount, 0)
                BranchCodes(iCount - 1) = dms.data("NominalTables", 2, iCount, 0)
            Next


            ' The descriptions are shown to the user, and the code at the same index is the value.
            txtBranch.Description = BranchDescriptions
            txtBranch.Value = BranchCodes
            For iCount As Integer = 1 To dms.Dcount("NominalTables", 3, 0)
                DeptDescriptions(iCount - 1) = dms.data("NominalTables", 3, iCount, 0)
                DeptCodes(iCount - 1) = dms.data("NominalTables", 4, iCount, 0)
            Next

            txtDepartment.Description = DeptDescriptions
            txtDepartment.Value = DeptCodes
            For iCount As Integer = 1 To dms.Dcount("NominalTables", 5, 0)
                TypeDescriptions(iCount - 1) = dms.data("NominalTables", 5, iCount, 0)
                TypeCodes(iCount - 1) = dms.data("NominalTables", 6, iCount, 0)
            Next

            txtType.Description = TypeDescriptions
            txtType.Value = TypeCodes
        Catch ex As Exception
            LogError("frmNominalCode_PopulateNominalTables - Error: " + ex.Message)
        End Try
    End Sub
#End Region

End Class
