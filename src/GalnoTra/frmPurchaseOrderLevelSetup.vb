' Edits a purchase order authorisation setup that is held in one in-memory record and shows it in
' two tables. On load, a server program fills the record, using the offset given to the
' constructor. Populate then fills one table with authoriser rows from attributes 3 to 5 and the
' other with nominal codes from attributes 6 and 7. The add and edit handlers write dialog results
' straight into the record and call Populate to redraw both tables. The changed record is sent
' back to the server only when the close button is clicked.
Option Strict Off
Option Explicit On

Public Class frmPurchaseOrderLevelSetup
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Caller-supplied offset; it is the only value sent to the program that loads the setup.
    ''' </summary>
    Private _Offset As Integer

    Public Sub New(ByVal Offset As Integer)
        MyBase.new()

        InitializeComponent()

        _Offset = Offset
    End Sub

    Private Sub frmPurchaseOrderLevelSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            dms.CreateRecordOnly("PurchaseOrderLevel")

            dms.CreateRecordOnly("tmp")
            ' Attribute 1 of the temporary record carries the offset as the argument of the GET
            ' program, whose result replaces the setup record.
            dms.data("tmp", 1, 0, 0) = CStr(_Offset)

            dms.record("PurchaseOrderLevel") = dms.CallProg("WIN.PURCHASE.ORDER.LEVEL.SETUP.GET", dms.record("tmp"))

            Populate()

        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmPurchaseOrderLevelSetup_Load() - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Populate()
        Try
            Dim Count As Integer
            Dim loop1 As Integer

            With tblAuthorisers
                .ClearTable()
                .Cols = 3

                .ColHeaderDesc(1) = "Line No"
                .ColHeaderDesc(2) = "Description"
                .ColHeaderDesc(3) = "Level"

                ' A zero width hides the line number column while each row still holds that value.
                .ColWidth(1) = 0
                .ColWidth(2) = 100
                .ColWidth(3) = 80

                .ColJustification(3) = HorizontalAlignment.Right

                .resizeTable()

                ' Attributes 3, 4 and 5 are parallel lists, so value n of each makes table row n;
                ' a count of 2 gives rows 1 and 2.
                Count = dms.Dcount("PurchaseOrderLevel", 3, 0)

                For loop1 = 1 To Count
                    .AddRow(New String() {dms.data("PurchaseOrderLevel", 3, loop1, 0), dms.data("PurchaseOrderLevel", 4, loop1, 0), dms.datamr2("PurchaseOrderLevel", 5, loop1, 0)}, False, False)
                Next loop1
            End With

            With tblNominalCodes
                .ClearTable()
                .Cols = 2

                .ColHeaderDesc(1) = "Code"
                .ColHeaderDesc(2) = "Description"

                .ColWidth(1) = 50
                .ColWidth(2) = 150

                .resizeTable()

                ' Nominal rows pair value n of attribute 6 (code) with value n of attribute 7
                ' (description).
                Count = dms.Dcount("PurchaseOrderLevel", 6, 0)

                For loop1 = 1 To Count
                    .AddRow(New String() {dms.data("PurchaseOrderLevel", 6, loop1, 0), dms.data("PurchaseOrderLevel", 7, loop1, 0)}, False, False)
                Next loop1
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmPurchaseOrderLevelSetup.Populate() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub SolrifenButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SolrifenButton1.Click

        Try
            Dim objAuth As New frmPurchaseOrderAuthorisationLevel

            If objAuth.ShowDialog = DialogResult.OK Then
                Dim loop1 As Integer

                ' The new authoriser goes one position past the last value in attribute 3; with
                ' two authorisers it is written at position 3 of attributes 3, 4 and 5.
                loop1 = dms.Dcount("PurchaseOrderLevel", 3, 0) + 1

                dms.data("PurchaseOrderLevel", 3, loop1, 0) = objAuth.Authoriser
                dms.data("PurchaseOrderLevel", 4, loop1, 0) = objAuth.AuthoriserName
                dms.datamr2("PurchaseOrderLevel", 5, loop1, 0) = objAuth.Amount
            End If

            ' Redraws the tables even when the dialog was cancelled, which leaves the shown data
            ' unchanged.
            Populate()
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmPurchaseOrderLevelSetup.SolrifenButton1_Click() - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' RowNo is used directly as the value position, because Populate adds rows in record order.
    ''' The dialog is pre-filled with the authoriser and amount, and it returns the name.
    ''' </summary>
    Private Sub tblAuthorisers_RowSelected(ByVal RowNo As Integer) Handles tblAuthorisers.RowSelected
        Try
            Dim objAuth As New frmPurchaseOrderAuthorisationLevel

            objAuth.Authoriser = dms.data("PurchaseOrderLevel", 3, RowNo, 0)
            objAuth.Amount = dms.datamr2("PurchaseOrderLevel", 5, RowNo, 0)

            If objAuth.ShowDialog = DialogResult.OK Then
                dms.data("PurchaseOrderLevel", 3, RowNo, 0) = objAuth.Authoriser
                dms.data("PurchaseOrderLevel", 4, RowNo, 0) = objAuth.AuthoriserName
                dms.datamr2("PurchaseOrderLevel", 5, RowNo, 0) = objAuth.Amount
            End If

            Populate()
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmPurchaseOrderLevelSetup.tblAuthorisers_RowSelected() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Sends the whole edited record, including all added and changed rows, to the SET program
        ' before the form closes.
        dms.CallProg("WIN.PURCHASE.ORDER.LEVEL.SETUP.SET", dms.record("PurchaseOrderLevel"))

        Me.Close()
    End Sub

    Private Sub btnAddNominal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNominal.Click
        Try
            Dim Count As Integer

            Dim objNominal As New frmPurchaseOrderChooseNominal
            objNominal.ShowDialog()

            ' The chosen nominal is appended after the last code in attribute 6, with its
            ' description at the same position in attribute 7.
            Count = dms.Dcount("PurchaseOrderLevel", 6, 0) + 1
            dms.data("PurchaseOrderLevel", 6, Count, 0) = objNominal.NominalCode
            dms.data("PurchaseOrderLevel", 7, Count, 0) = objNominal.NominalDescription

            Populate()
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmPurchaseOrderLevelSetup.btnAddNominal_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
