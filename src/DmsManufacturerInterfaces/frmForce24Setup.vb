' Shows three grids (Force24 field mappings, gap products and service plan products), each built
' from a parameter record that the shared dms object loads under the names "Fields", "Gap" and
' "Service". Clicking an add button, or selecting a grid row, opens a modal editor for that grid.
' The editor receives a new-entry flag, a 1-based position and the row's two current values. When
' an editor returns OK, populateData rebuilds all three grids so they show the saved records.
Imports DorleVo

Public Class frmForce24Setup

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmForce24Setup_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call populateData()
    End Sub

    Private Sub populateData()
        Try
            ' Any exception while loading the three records is swallowed, so the grids below are
            ' still built from whatever those record names then hold.
            Call dms.createrecord("Fields", "PARAMETERS", "FORCE24.SETUP", clsDmsData.ReadAction.Ignore)
            Call dms.createrecord("Gap", "PARAMETERS", "GAP.PRODUCTS", clsDmsData.ReadAction.Ignore)
            Call dms.createrecord("Service", "PARAMETERS", "SERVICE.PLAN.PRODUCTS", clsDmsData.ReadAction.Ignore)
        Catch ex As Exception

        End Try

        Dim Fields As New DataTable
        Fields.Columns.Add("Navigator Field Name", GetType(String))
        Fields.Columns.Add("Force24 API Key", GetType(String))

        ' Attribute 31 drives the row count and attribute 32 is read at the same position, so row
        ' i pairs value i of both attributes. A count of 0 skips the loop and leaves the grid
        ' empty.
        For ifields = 1 To dms.Dcount("Fields", 31, 0)
            Dim javaField As String = dms.data("Fields", 31, ifields, 0)
            Dim JsonField As String = dms.data("Fields", 32, ifields, 0)
            Fields.Rows.Add(javaField, JsonField)
        Next
        Dim FieldView As DataView = New DataView(Fields)
        ' A new DataView is assigned on every call, so a reload after an edit replaces the
        ' previous rows instead of adding to them.
        rptFieldMapping.DataView = FieldView
        rptFieldMapping.AutoWidthColumn()


        'Create datatable for Gap Products
        Dim Gap As New DataTable
        Gap.Columns.Add("Accessory Description", GetType(String))
        Gap.Columns.Add("Term (in Months)", GetType(String))

        ' Gap products use attributes 1 and 2 of their own record, counted by attribute 1, in the
        ' same 1-based pairing as the field mappings.
        For igap = 1 To dms.Dcount("Gap", 1, 0)
            Dim accessory_description As String = dms.data("Gap", 1, igap, 0)
            Dim term_in_months As String = dms.data("Gap", 2, igap, 0)
            Gap.Rows.Add(accessory_description, term_in_months)
        Next
        Dim gapView As DataView = New DataView(Gap)
        rptGapProducts.DataSource = gapView
        rptGapProducts.AutoWidthColumn()

        'Create datatable for Service Plan Products
        Dim Service As New DataTable
        Service.Columns.Add("Accessory Description", GetType(String))
        Service.Columns.Add("Term (in Months)", GetType(String))

        ' Service plan products follow the same layout as gap products, but from the
        ' SERVICE.PLAN.PRODUCTS record.
        For i = 1 To dms.Dcount("Service", 1, 0)
            Dim accessory_description As String = dms.data("Service", 1, i, 0)
            Dim term_in_months As String = dms.data("Service", 2, i, 0)
            Service.Rows.Add(accessory_description, term_in_months)
        Next
        Dim serviceView As DataView = New DataView(Service)
        rptServicePlan.DataSource = serviceView
        rptServicePlan.AutoWidthColumn()
    End Sub


    Private Sub btnAddMapping_Click(sender As Object, e As EventArgs) Handles btnAddMapping.Click
        ' True with position 0 and empty values opens the editor for a new mapping rather than an
        ' existing row.
        Using frm As New frmFieldMapping(True, 0, "", "")
            If frm.ShowDialog(Me) = DialogResult.OK Then
                Call populateData()
            End If
        End Using
    End Sub

    Private Sub rptFieldMapping_RowSelected2(rowNo As Integer) Handles rptFieldMapping.RowSelected2
        ' A negative row number means no row is selected, so nothing opens.
        If rowNo >= 0 Then
            ' Grid rows are 0-based but record values are 1-based, matching the loops in
            ' populateData. For example, grid row 0 edits value 1 of attributes 31 and 32.
            Dim rn As Integer = rowNo + 1
            Dim field As String = Me.rptFieldMapping(rowNo, 0)
            Dim json As String = Me.rptFieldMapping(rowNo, 1)
            Using frm As New frmFieldMapping(False, rn, field, json)
                If frm.ShowDialog(Me) = DialogResult.OK Then
                    Call populateData()
                End If
            End Using
        End If
    End Sub

    Private Sub btnAddGap_Click(sender As Object, e As EventArgs) Handles btnAddGap.Click
        Using frm As New frmAddGap(True, 0, "", "")
            If frm.ShowDialog(Me) = DialogResult.OK Then
                Call populateData()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Same as the mapping editor, but for gap products: selecting grid row 2 passes position 3
    ''' along with its description and term.
    ''' </summary>
    Private Sub rptGapProducts_RowSelected2(rowNo As Integer) Handles rptGapProducts.RowSelected2
        If rowNo >= 0 Then
            Dim rn As Integer = rowNo + 1
            Dim field As String = Me.rptGapProducts(rowNo, 0)
            Dim json As String = Me.rptGapProducts(rowNo, 1)
            Using frm As New frmAddGap(False, rn, field, json)
                If frm.ShowDialog(Me) = DialogResult.OK Then
                    Call populateData()
                End If
            End Using
        End If
    End Sub

    Private Sub btnAddService_Click(sender As Object, e As EventArgs) Handles btnAddService.Click
        Using frm As New frmAddService(True, 0, "", "")
            If frm.ShowDialog(Me) = DialogResult.OK Then
                Call populateData()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Same as the gap editor, but positions refer to the service plan record's values.
    ''' </summary>
    Private Sub rptServicePlan_RowSelected2(rowNo As Integer) Handles rptServicePlan.RowSelected2
        If rowNo >= 0 Then
            Dim rn As Integer = rowNo + 1
            Dim field As String = Me.rptServicePlan(rowNo, 0)
            Dim json As String = Me.rptServicePlan(rowNo, 1)
            Using frm As New frmAddService(False, rn, field, json)
                If frm.ShowDialog(Me) = DialogResult.OK Then
                    Call populateData()
                End If
            End Using
        End If
    End Sub
End Class
