''' <summary>
''' A tablet form for editing one job card, kept in the dms record "JobCard". The constructor stores
''' the array passed in, and the Jobcard property hands back the record with any edits. Betterments
''' are held as paired multivalue fields 173 (description) and 174 (value). Additional charges are
''' held as fields 191 and 192. After every change, each list is redrawn into its table. Charges are
''' added or edited in frmBodyshopAddlChargeTablet, and this form then takes back that form's
''' JobCard.
''' </summary>
Public Class frmBodyshopTablet

    Sub New(ByVal Jobcard As PrideRel.DynamicArray)

        ' This call is required by the designer.
        InitializeComponent()
        ' The record slot is created before the passed array is assigned into it.
        dms.CreateRecordOnly("JobCard")
        dms.record("JobCard") = Jobcard
    End Sub

    ReadOnly Property Jobcard() As PrideRel.DynamicArray
        Get
            Return dms.record("JobCard")
        End Get
    End Property

    Private Sub frmBodyshop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The lookup name ends in the user's branch number, so branch 3 reads
        ' "BODYSHOP.MANAGEMENT.CO.3".
        txtManagementCo.LookupItemName = "BODYSHOP.MANAGEMENT.CO." & dmsuser.BranchNo
        PopulateBetterments()
        populateAddlCharges()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()

    End Sub


    Private Sub DmsTextBox30_DmsUpdated() Handles DmsTextBox30.DmsUpdated
        'Recalculate all times
        Dim x As Integer
        For x = 1 To 4
            ' Each of the four values in field 166 is field 165 scaled by the percentage in Calc
            ' field 1. CLng rounds half to even, so 150 at 15 gives 22.5 and stores 22.
            dms.datanumeric("JobCard", 166, x) = CLng(dms.datanumeric("JobCard", 165, x) * dms.datanumeric("Calc", 1) / 100)
        Next x


    End Sub

    Private Sub PopulateBetterments()

        Dim n As Integer = dms.Dcount("JobCard", 173)
        Dim table As DorleVo.DmsTable = tblBetterments
        table.ClearTable()
        table.Cols = 2
        table.ColHeaderDesc(1) = "Betterment"
        table.ColWidth(1) = 200
        table.ColHeaderDesc(2) = "Value"
        table.ColWidth(2) = 80
        table.ColJustification(2) = System.Windows.Forms.HorizontalAlignment.Right
        table.resizeTable()
        Dim x As Integer
        ' When there are no betterments, n is 0 and only the headers show.
        For x = 1 To n

            ' Table rows are added in field order, so row x matches value position x.
            table.AddRow(New String() {dms.Data("JobCard", 173, x), dms.datamr2("JobCard", 174, x)}, False, False)
        Next
        table = Nothing

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        'Add betterment
        If dms.Data("Betterment", 1) = "" Or dms.Data("Betterment", 2) = "" Then
            clsDmsData.DmsMsgbox("Must enter Description and Value", vbExclamation, "Betterment")
            Exit Sub
        End If
        Dim n As Integer
        ' Appending both fields at the same new position keeps description and value paired.
        n = dms.Dcount("Jobcard", 173) + 1
        dms.Data("Jobcard", 173, n) = dms.Data("Betterment", 1)
        dms.Data("Jobcard", 174, n) = dms.Data("Betterment", 2)
        PopulateBetterments()

        ' The inputs are cleared only after a successful add, ready for the next entry.
        dms.Data("Betterment", 1) = ""
        dms.Data("Betterment", 2) = ""


    End Sub

    Private Sub populateAddlCharges()
        Dim tblJobTasks As DorleVo.DmsTable = tblAddlCharges

        tblJobTasks.ClearTable()
        tblJobTasks.Cols = 2
        tblJobTasks.ColHeaderDesc(1) = "Description"
        tblJobTasks.ColWidth(1) = 200
        tblJobTasks.ColHeaderDesc(2) = "Price"
        tblJobTasks.ColWidth(2) = 50
        tblJobTasks.ColJustification(2) = System.Windows.Forms.HorizontalAlignment.Right
        tblJobTasks.resizeTable()
        Dim n As Integer = dms.Dcount("JobCard", 191)
        Dim x As Integer
        For x = 1 To n
            'Get description
            tblJobTasks.AddRow(New String() {dms.Data("JobCard", 191, x), dms.datamr2("JobCard", 192, x)}, False, False)


        Next x

        tblJobTasks = Nothing

    End Sub

    Private Sub btnAddAddlCharge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAddlCharge.Click

        'Add new jobtask
        Dim n As Integer
        n = dms.Dcount("JobCard", 191) + 1
        ' Passing Dcount+1 tells the child form to fill a new position rather than an existing
        ' one.
        Dim frmTasks As New frmBodyshopAddlChargeTablet(dms.record("JobCard"), n)
        frmTasks.ShowDialog()
        ' The record is replaced with whatever the child form returns.
        dms.record("JobCard") = frmTasks.JobCard
        populateAddlCharges()

        ' Errors while disposing the child form are ignored.
        Try
            frmTasks.Dispose()
            frmTasks = Nothing
        Catch
        End Try

    End Sub

    Private Sub tblAddlCharges_RowSelected(ByVal RowNo As Integer) Handles tblAddlCharges.RowSelected
        ' The selected row number is passed as the existing charge position to edit.
        Dim frmTasks As New frmBodyshopAddlChargeTablet(dms.record("JobCard"), RowNo)
        frmTasks.ShowDialog()
        dms.record("JobCard") = frmTasks.JobCard
        populateAddlCharges()

        Try
            frmTasks.Dispose()
            frmTasks = Nothing
        Catch
        End Try

    End Sub

    Private Sub tblBetterments_RowSelected(ByVal RowNo As Integer) Handles tblBetterments.RowSelected
        ' Selecting a row deletes that betterment straight away. Both fields are removed at the
        ' same index so the pairs stay aligned.
        dms.Delete("Jobcard", 173, RowNo)
        dms.Delete("Jobcard", 174, RowNo)
        PopulateBetterments()

    End Sub

End Class
