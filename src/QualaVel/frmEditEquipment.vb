''' <summary>
''' Lists a vehicle's standard and optional equipment in two grids. On load it builds a "param"
''' record holding the stock number, calls WIN.VEHICLE.DETAILS and stores the result as the
''' "vehicle" record. populateData reads position 256 for standard items and 257 for optional ones,
''' with group names in sub-position 1 and equipment names in sub-position 2. The add buttons and
''' row clicks open frmEquipment modally, and on OK the grids are rebuilt from the "vehicle" record
''' held in dms without calling the program again.
''' </summary>
Public Class frmEditEquipment
    ''' <summary>
    ''' Set once by the constructor and passed to every frmEquipment dialog opened from here.
    ''' </summary>
    Public stockNo As String

    Public Sub New(ByVal stock As String, ByRef dmss As DorleVo.clsDmsData)
        dms = dmss
        stockNo = stock
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmEditEquipment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This must run before populateData, because populateData reads only the "vehicle" record
        ' this call fills.
        dms.CreateRecordOnly("param")
        dms.data("param", 1, 0, 0) = stockNo 'stock no
        dms.record("vehicle") = dms.CallProg("WIN.VEHICLE.DETAILS", dms.record("param"))
        populateData()
    End Sub

    Private Sub populateData()
        Dim standardData As New DataTable()
        Dim optionalData As New DataTable()

        standardData.Columns.Add("Group Name", GetType(String))
        standardData.Columns.Add("Equipment Name", GetType(String))

        optionalData.Columns.Add("Group Name", GetType(String))
        optionalData.Columns.Add("Equipment Name", GetType(String))

        ' A count of zero skips the loop below and leaves that grid empty.
        Dim numOfStandard As Integer = dms.Dcount("vehicle", 256, 1)
        Dim numOfOptional As Integer = dms.Dcount("vehicle", 257, 1)

        For i = 1 To numOfStandard
            Dim groupName As String = dms.data("vehicle", 256, 1, i)
            Dim equipmentName As String = dms.data("vehicle", 256, 2, i)
            standardData.Rows.Add(groupName, equipmentName)
        Next

        For i = 1 To numOfOptional
            Dim groupName As String = dms.data("vehicle", 257, 1, i)
            Dim equipmentName As String = dms.data("vehicle", 257, 2, i)
            optionalData.Rows.Add(groupName, equipmentName)
        Next

        Dim standardView As DataView = New DataView(standardData)
        Dim optionalView As DataView = New DataView(optionalData)

        rptStandardEquipment.DataView = standardView
        rptOptionalEquipment.DataView = optionalView

        rptStandardEquipment.AutoWidthColumn()
        rptOptionalEquipment.AutoWidthColumn()
    End Sub

    Private Sub btnAddStandard_Click(sender As Object, e As EventArgs) Handles btnAddStandard.Click
        ' The two add handlers differ only in the third argument, True here and False for
        ' optional; 0 and the empty strings stand in where a row click passes its row.
        Using equipmentForm As New frmEquipment(stockNo, dms, True, True, 0, "", "")
            If equipmentForm.ShowDialog(Me) = DialogResult.OK Then
                populateData()
            End If
        End Using
    End Sub

    Private Sub btnAddOptional_Click(sender As Object, e As EventArgs) Handles btnAddOptional.Click
        Using equipmentForm As New frmEquipment(stockNo, dms, False, True, 0, "", "")
            If equipmentForm.ShowDialog(Me) = DialogResult.OK Then
                populateData()
            End If
        End Using
    End Sub

    Private Sub rptStandardEquipment_MouseClick(rowNo As Integer) Handles rptStandardEquipment.RowSelected2
        ' A negative row number means no row is selected, so nothing opens.
        If rowNo < 0 Then Exit Sub
        ' Grid rows are zero-based while the loader indexes items from 1, so with the view
        ' unsorted, row 0 maps to item 1.
        Dim fieldNo As Integer = rowNo + 1
        Dim defGroup As String = rptStandardEquipment.Item(rowNo, 0)
        Dim defEquipment As String = rptStandardEquipment.Item(rowNo, 1)
        Using equipmentForm As New frmEquipment(stockNo, dms, True, False, fieldNo, defGroup, defEquipment)
            If equipmentForm.ShowDialog(Me) = DialogResult.OK Then
                populateData()
            End If
        End Using
    End Sub

    Private Sub rptOptionalEquipment_MouseClick(rowNo As Integer) Handles rptOptionalEquipment.RowSelected2
        ' Same mapping as the standard grid, so row 2 opens optional item 3.
        If rowNo < 0 Then Exit Sub
        Dim fieldNo As Integer = rowNo + 1
        Dim defGroup As String = rptOptionalEquipment.Item(rowNo, 0)
        Dim defEquipment As String = rptOptionalEquipment.Item(rowNo, 1)
        Using equipmentForm As New frmEquipment(stockNo, dms, False, False, fieldNo, defGroup, defEquipment)
            If equipmentForm.ShowDialog(Me) = DialogResult.OK Then
                populateData()
            End If
        End Using
    End Sub

End Class
