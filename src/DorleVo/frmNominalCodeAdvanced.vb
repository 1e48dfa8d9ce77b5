' Keeps a nominal code record under the name "NomCode", setting up the form's lookups from its
' attributes and returning the current record through NominalCode. On load, attribute 1 chooses
' the category lookup. When DmsLookup3 changes, numeric attribute 8 names the model lookup. Errors
' in these handlers are logged, not raised.
Imports PrideRel
Public Class frmNominalCodeAdvanced
    Public Sub New(ByVal NominalCode As DynamicArray)
        MyBase.New()
        InitializeComponent()
        ' The named record is created before it is filled. The load handler, the DmsLookup3
        ' handler and the property all read this same name.
        dms.CreateRecordOnly("NomCode")
        dms.record("NomCode") = NominalCode
    End Sub
    Private Sub frmNominalCodeAdvanced_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Enabled is set on each load, so only the Case Else branch turns the lookup off.
            txtCategory.Enabled = True
            ' The first character of attribute 1 picks the category table. An empty code matches
            ' no table and the lookup is disabled.
            Select Case Microsoft.VisualBasic.Left(dms.data("NomCode", 1, 0, 0), 1)
                Case "1"
                    txtCategory.LookupItemName = "P1"
                Case "2"
                    txtCategory.LookupItemName = "W1"
                Case "3"
                    txtCategory.LookupItemName = "S1"
                Case Else
                    txtCategory.LookupItemName = ""
                    txtCategory.Enabled = False
            End Select
        Catch ex As Exception
            LogError("frmNominalCodeAdvanced_frmNominalCodeAdvanced_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsLookup3_DmsChanged() Handles DmsLookup3.DmsChanged
        Try
            ' If attribute 8 holds 12, the model lookup name becomes "12.MODELS".
            txtModel.LookupItemName = dms.datanumeric("NomCode", 8, 0, 0) & ".MODELS"
        Catch ex As Exception
            LogError("frmNominalCodeAdvanced_DmsLookup3_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        MyBase.Close()
    End Sub

    Public ReadOnly Property NominalCode() As DynamicArray
        Get
            NominalCode = dms.record("NomCode")
        End Get
    End Property
End Class
