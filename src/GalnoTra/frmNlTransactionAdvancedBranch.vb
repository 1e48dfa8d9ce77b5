''' <summary>
''' Shows the branch list, read from the parameters record, in a two-column checkable table. The
''' constructor stores the list passed in before the form loads. On load, each row is ticked when
''' the row number is located in that stored list.
''' </summary>
Public Class frmNlTransactionAdvancedBranch
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal List As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Keep the passed string in its own "List" record so populate can search it after the form
        ' loads.
        dms.CreateRecordOnly("List")
        dms.data("List", 1, 0, 0) = List

    End Sub

    Private Sub frmNlTransactionAdvancedBranch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        populate()

    End Sub

    Private Sub populate()

        Dim c1, Count As Integer
        Try
            dms.createrecord("Branches", "PARAMETERS", "BRANCHLIST", DorleVo.clsDmsData.ReadAction.ReadRecord)
            Count = dms.Dcount("Branches")

            With DmsTable1
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "#"
                .ColWidth(1) = 30
                .ColHeaderDesc(2) = "Branch"
                .ColWidth(2) = 100
                ' Row numbers run from 1, so each row's index matches its branch's position in the
                ' record; when Count is zero no rows are added.
                For c1 = 1 To Count
                    .AddRow(New String() {CStr(c1), dms.data("Branches", 1, c1)})
                    If dms.locate("List", CStr(c1), 1) > 0 Then
                        .RowChecked(c1) = True
                    Else
                        .RowChecked(c1) = False
                    End If
                Next
            End With
        Catch ex As Exception
            ' Errors are logged and not rethrown, so the table may be left partly filled.
            WriteDiagnostics("GalnoTra.frmNlTransactionAdvancedBranch.populate() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
