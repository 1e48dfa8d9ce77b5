' Lets the user pick one non-labour work item from the branch's parameter list and append it as a
' new line on a job card passed in by the caller. The constructor keeps the job card in the
' "Jobcard" record and creates a scratch "tmp" record. Load fills the grid from the "OtherWork"
' record. Selecting a row, or clicking a row and then Add, runs addWork, which writes the new
' line, sets DialogResult to OK and closes. The caller then reads the updated record through
' JobCard, while Cancel closes with DialogResult Cancel.
Imports PrideRel

Public Class frmAddNonLabourOperation
    Inherits TalvoTia.frmDmsBase
    Sub New(ByVal Jobcard As DynamicArray)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The job card must be stored before Load runs, because Load reads its field 35 and
        ' addWork appends to it.
        dms.CreateRecordOnly("Jobcard")
        dms.record("Jobcard") = Jobcard
        dms.CreateRecordOnly("tmp")
    End Sub
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Row number from the last RowClick, used by btnAdd; it stays 0 until a row is clicked.
    ''' </summary>
    Dim _Currentrow As Integer

#End Region

    Private Sub frmAddNonLabourOperation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        populateTable()

        ' When job card field 35 is "1", tmp field 1 becomes "4", and addWork later copies tmp
        ' field 1 into field 104; RefreshControls runs so the form shows the changed value.
        If dms.data("jobcard", 35, 0, 0) = "1" Then
            dms.data("tmp", 1, 0, 0) = "4"
            dms.RefreshControls()
        End If

    End Sub

    Public ReadOnly Property JobCard() As DynamicArray
        Get
            ' Callers read this after an OK close to get the job card with the appended line.
            Return dms.record("Jobcard")
        End Get
    End Property

    Private Sub populateTable()
        Try
            With DmsTable1
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200
                .ColHeaderDesc(2) = "Price"
                .ColWidth(2) = 80
                .ColJustification(2) = HorizontalAlignment.Right
                .resizeTable()

                dms.createrecord("OtherWork", "PARAMETERS", "WORKS.SERVICES." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.FullRead)
                ' The index i is both the OtherWork entry and the grid row, so RowNo from the grid
                ' events indexes OtherWork directly.
                For i As Integer = 1 To dms.Dcount("OtherWork", 0, 0)
                    Dim Values() As String = {dms.data("OtherWork", i, 1, 0), dms.datamr2("OtherWork", i, 2, 0)}
                    DmsTable1.AddRow(Values, False, False)
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("populateTable - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            addWork(RowNo)
        Catch ex As Exception
            WriteDiagnostics("DmsTable1_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub addWork(ByVal RowNo As Integer)
        Try
            ' The new line goes one past the existing count of field 5 values; with two lines
            ' already present, count is 3 and each field below is written at position 3.
            Dim count As Integer = dms.Dcount("Jobcard", 5, 0) + 1
            dms.data("Jobcard", 5, count, 0) = dms.data("OtherWork", RowNo, 1, 0)
            dms.data("Jobcard", 7, count, 0) = "O"
            dms.data("Jobcard", 8, count, 0) = dms.data("OtherWork", RowNo, 1, 0)
            dms.data("Jobcard", 9, count, 0) = dms.data("OtherWork", RowNo, 3, 0)
            dms.data("Jobcard", 11, count, 0) = dms.data("OtherWork", RowNo, 2, 0)
            dms.data("Jobcard", 55, count, 0) = "1"

            Dim warrantycount As Integer = 0
            For i As Integer = 1 To count - 1
                If dms.data("Jobcard", 7, i, 1) = "O" Then
                    warrantycount = warrantycount + 1
                End If
            Next

            warrantycount = warrantycount + 1
            dms.data("Jobcard", 104, warrantycount, 0) = dms.data("tmp", 1, 0, 0)

            ' An empty OtherWork field 9 defaults to "1" before being copied into job card field
            ' 134.
            If dms.data("OtherWork", RowNo, 9, 0) = "" Then
                dms.data("OtherWork", RowNo, 9, 0) = "1"
            End If

            dms.data("JobCard", 134, count, 0) = dms.data("OtherWork", RowNo, 9, 0)

            ' The OK close happens only after every field is written; an exception skips it and is
            ' only logged.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("addWork - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try

            ' Uses the row stored by DmsTable1_RowClick.
            addWork(_Currentrow)

        Catch ex As Exception
            WriteDiagnostics("btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try

            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick

        Try

            _Currentrow = RowNo
            btnAdd.Enabled = True

        Catch ex As Exception
            WriteDiagnostics("DmsTable1_RowClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

End Class
