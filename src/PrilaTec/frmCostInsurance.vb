''' <summary>
''' Lets the user view, add and remove betterments, each a description and value pair kept inside a
''' job card record that the caller passes in. The constructor stores that record as the form's
''' "Jobcard" record. Loading the form fills a two-column table from two parallel lists at 114/9 and
''' 114/10, matched by position. Adding a pair or selecting a row changes both lists at the same
''' index and then rebuilds the table. The caller reads the edited record back through Jobcard once
''' OK or Cancel closes the dialog.
''' </summary>
Public Class frmCostInsurance
    Inherits TalvoTia.frmDmsBase

    Sub New(ByVal jobCard As PrideRel.DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Jobcard")
        ' All reads and edits below go through this record, which Jobcard returns.
        dms.record("Jobcard") = jobCard
    End Sub

    Private Sub frmCostInsurance_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        PopulateBetterments()
    End Sub

    Private Sub tbInsurance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbInsurance.Click

    End Sub


    Public ReadOnly Property Jobcard() As PrideRel.DynamicArray
        Get
            Return dms.record("Jobcard")
        End Get
    End Property

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Setting DialogResult closes a form shown modally and passes the result to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub PopulateBetterments()
        Try
            ' Only the description list is counted, and the value list is read by the same index,
            ' so the two lists must stay the same length.
            Dim ntotal As Integer = dms.Dcount("Jobcard", 114, 9)
            With tblBetterments
                ' The table is cleared and rebuilt on each call, so it can be called again after
                ' every add or delete.
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Betterment"
                .ColWidth(1) = 200
                .ColHeaderDesc(2) = "Value"
                .ColWidth(2) = 80
                .ColJustification(2) = HorizontalAlignment.Right
                .resizeTable()

                For n As Integer = 1 To ntotal
                    Dim row(1) As String
                    row(0) = dms.Data("Jobcard", 114, 9, n)
                    row(1) = dms.datamr2("Jobcard", 114, 10, n)
                    .AddRow(row, False, False)
                Next
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("frmCostInsurance.vb_PopulateBetterments - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tabBetterment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabBetterment.Click

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            ' Both entry fields are required.
            If dms.Data("Betterment", 1, 0, 0) = "" Or dms.Data("Betterment", 2, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Must enter Description and Value", MsgBoxStyle.Exclamation, "Betterment")
                Exit Sub
            End If
            ' The new pair goes one past the current count, so with 2 betterments it is written at
            ' position 3.
            Dim n As Integer = dms.Dcount("Jobcard", 114, 9) + 1
            dms.Data("Jobcard", 114, 9, n) = dms.Data("Betterment", 1, 0, 0)
            dms.Data("Jobcard", 114, 10, n) = dms.Data("Betterment", 2, 0, 0)
            PopulateBetterments()
            dms.Data("Betterment", 1, 0, 0) = ""
            dms.Data("Betterment", 2, 0, 0) = ""
        Catch ex As Exception
            Me.WriteDiagnostics("frmCostInsurance.vb_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' RowNo is used directly as the list index, so table rows must stay in list order from 1, and
    ''' both lists are deleted from to keep them aligned.
    ''' </summary>
    Private Sub tblBetterments_RowSelected(ByVal RowNo As Integer) Handles tblBetterments.RowSelected
        Try
            dms.Delete("Jobcard", 114, 9, RowNo)
            dms.Delete("Jobcard", 114, 10, RowNo)
            PopulateBetterments()
        Catch ex As Exception
            Me.WriteDiagnostics("frmCostInsurance.vb_tblBetterments_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
