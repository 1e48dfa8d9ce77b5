''' <summary>
''' Edits one external discount line. The constructor stores the franchise and table, seeds the
''' discount code and group, then loads the record. Changing either lookup reloads it, and saving
''' writes it back and closes the form.
''' </summary>
Public Class frmPartsExtDiscountTableLine
    Dim Fran As String
    Dim TableNo As String

    Public Sub New(ByVal Franchise As String, ByVal Table As String, ByVal Dcode As String, ByVal Group As String)
        InitializeComponent()

        Fran = Franchise
        TableNo = Table
        txtDiscountCode.LookupItemName = "PARTS.DISCOUNT.CODES" & Fran
        ' Dcode and Group must exist before loadData, because the record key is built from them.
        dms.CreateRecordOnly("Dcode")
        dms.data("Dcode", 1, 0, 0) = Dcode
        dms.CreateRecordOnly("Group")
        dms.data("Group", 1, 0, 0) = Group
        loadData()
    End Sub

    Private Sub loadData()
        ' The key joins table, franchise, code and group, so table 1, franchise A, code X and
        ' group G read EXT.DISC.1.A.X.G from the user's branch file.
        dms.createrecord("Data", "PARTS.PROMOTIONS,BR" & dmsuser.BranchNo, "EXT.DISC." & TableNo & "." & Fran & "." & dms.data("Dcode", 1, 0, 0) & "." & dms.data("Group", 1, 0, 0), DorleVo.clsDmsData.ReadAction.ClearandRead)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        dms.WriteRecord("Data")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Re-reads using the current Dcode and Group values whenever either control raises DmsChanged.
    ''' </summary>
    Private Sub txtDiscountCode_DmsChanged() Handles txtDiscountCode.DmsChanged, DmsLookup1.DmsChanged
        loadData()
    End Sub
End Class
