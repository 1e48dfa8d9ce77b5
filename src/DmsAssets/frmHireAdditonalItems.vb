''' <summary>
''' Lets the user add one extra charge line to the hire record passed in, which the caller reads
''' back through HireAgreement. The constructor stores the record, then loads an extras table keyed
''' by the record's field 6 and the user's branch number. Load fills the grid from that table.
''' Picking a row, or pressing the add button, appends that extra to the record, while the special
''' button hands the record to a charge-line dialog; both paths close the form afterwards.
''' </summary>
Public Class frmHireAdditonalItems
    Inherits TalvoTia.frmDmsBase
    Dim _CurrentRow As Integer
    Public Sub New(ByVal HireAgreement As PrideRel.DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.createrecordonly("Hire")
        ' The hire record must be stored before the next line, because that line reads field 6 of
        ' it to build the extras key.
        dms.record("Hire") = HireAgreement
        dms.createrecord("Extras", "PROFILE.TABLES", "HIRE.RATES.EXTRAS." & dms.data("Hire", 6) & "." & TalvoTia.frmDmsBase.dmsuser.BranchNo)
    End Sub

    Private Sub frmHireAdditonalItems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call populateTable()
    End Sub
    Private Sub populateTable()
        Dim SortOrder As Integer
        Dim Limit As Integer

        ' Each extra is one value position across fields 1, 2 and 3, so field 1's value count
        ' gives the number of rows.
        Limit = dms.Dcount("Extras", 1)
        Dim PerDay As String
        With tblExtras
            .Cols = 4
            .ColHeaderDesc(1) = "Description"
            .ColHeaderDesc(2) = "Price"
            .ColHeaderDesc(3) = "Per Day?"
            .ColWidth(1) = 100
            .ColWidth(2) = 40
            .ColWidth(3) = 40


            .resizeTable()

            For SortOrder = 1 To Limit
                ' A flag of "1" shows as "yes"; anything else, including empty, shows as "no".
                If dms.data("Extras", 3, SortOrder) = "1" Then
                    PerDay = "yes"
                Else
                    PerDay = "no"
                End If

                .AddRow(New String() {dms.data("Extras", 1, SortOrder), dms.datamr2("Extras", 2, SortOrder), PerDay})
            Next
        End With

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Call add(_CurrentRow)
    End Sub
    Private Sub add(ByVal RowNo As Integer)
        Dim RecCount As Integer


        ' The new line is appended one position past field 41's count; with 3 extras present it
        ' writes at position 4 of fields 41 to 44.
        RecCount = dms.Dcount("Hire", 41) + 1
        dms.data("Hire", 41, RecCount) = dms.data("Extras", 1, RowNo)
        If dms.data("Extras", 3, RowNo) = "1" Then
            dms.data("Hire", 42, RecCount, 2) = "1"
        Else
            dms.data("Hire", 42, RecCount, 2) = "0"
        End If

        dms.datanumeric("Hire", 43, RecCount, 2) = dms.datanumeric("Extras", 2, RowNo)
        dms.data("Hire", 44, RecCount) = dms.datanumeric("Extras", 6, RowNo)


        Me.Close()
    End Sub

    Private Sub tblExtras_RowSelected(ByVal RowNo As Integer) Handles tblExtras.RowSelected
        Call add(RowNo)

    End Sub

    Private Sub tblExtras_RowClick(ByVal RowNo As Integer) Handles tblExtras.RowClick
        ' Remembered so that the add button adds the last row clicked.
        _CurrentRow = RowNo
        btnAdd.Enabled = True
    End Sub
    Public ReadOnly Property HireAgreement() As PrideRel.DynamicArray
        Get
            Return dms.record("Hire")
        End Get
    End Property

    Private Sub btnSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpecial.Click
        Dim NextRecord As Integer = dms.Dcount("Hire", 42) + 1
        Dim frmHireUpdate As New frmHireUpdateChargeLine(dms.record("Hire"), NextRecord)
        frmHireUpdate.ShowDialog()
        dms.record("Hire") = frmHireUpdate.HireRecord
        ' Field 44 is set only if the dialog left a value at the new position.
        If dms.data("Hire", 42, NextRecord) <> "" Then
            dms.data("Hire", 44, NextRecord) = 1
        End If

        Me.Close()
    End Sub
End Class
