' Appends one code remapping to a copy of the caller's setup record, which tbSetup returns; the
' Add button joins the ten Old and ten New fields into it.
Partial Public Class frmNominalLedgerReMapCode
    Inherits TalvoTia.frmDmsBase


    Public Sub New(ByVal tbSetup As PrideRel.DynamicArray)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.CreateRecordOnly("TBSetup")
        ' Copies the string value into the form's own record.
        dms.record("TBSetup").StringVal = tbSetup.StringVal
        'Add any initialization after the InitializeComponent() call

    End Sub

    Public ReadOnly Property tbSetup() As PrideRel.DynamicArray
        Get
            tbSetup = dms.record("TBSetup")
        End Get
    End Property

    Private Sub frmNominalLedgerReMapCode_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("Old")
            dms.CreateRecordOnly("New")
            Dim x As Integer
            ' All ten fields start as "*", so an untouched field joins as "*".
            For x = 1 To 10
                dms.set_data("Old", x, 0, 0, "*")
                dms.set_data("New", x, 0, 0, "*")
            Next
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedgerReMapCode_load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Appends after attribute 9's last value, e.g. 2 existing gives x = 3; attribute 10
            ' reuses x so old and new codes stay paired.
            Dim x As Integer = dms.Dcount("TBSetup", 9) + 1
            ' Ten Old fields joined by dots; all defaults give ten asterisks with nine dots.
            dms.set_data("TbSetup", 9, x, 0, dms.data("Old", 1) & "." & dms.data("Old", 2) & "." & dms.data("Old", 3) & "." & dms.data("Old", 4) & "." & dms.data("Old", 5) & "." & dms.data("Old", 6) & "." & dms.data("Old", 7) & "." & dms.data("Old", 8) & "." & dms.data("Old", 9) & "." & dms.data("Old", 10))
            dms.set_data("TbSetup", 10, x, 0, dms.data("New", 1) & "." & dms.data("New", 2) & "." & dms.data("New", 3) & "." & dms.data("New", 4) & "." & dms.data("New", 5) & "." & dms.data("New", 6) & "." & dms.data("New", 7) & "." & dms.data("New", 8) & "." & dms.data("New", 9) & "." & dms.data("New", 10))
            ' Reached only if both writes succeed; on error the form stays open.
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedgerReMapCode.btnAdd_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
