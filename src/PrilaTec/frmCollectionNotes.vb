''' <summary>
''' Prints a collection-note document from two date values and a branch number. The constructor
''' seeds a temporary "tmp" record with DorleVo.clsDmsData.Date + 1 in attributes 1 and 2 and the
''' user's branch in attribute 3. The print button joins those three attributes into one key for
''' GetDocument and then closes the form.
''' </summary>
Public Class frmCollectionNotes
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        ' Create temp storage
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = DorleVo.clsDmsData.Date + 1
        dms.data("tmp", 2) = DorleVo.clsDmsData.Date + 1
        dms.data("tmp", 3) = dmsuser.BranchNo
    End Sub 'New

    Private Sub frmCollectionNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            Dim fnsObject As DmsObjects.Functions = New DmsObjects.Functions
            fnsObject.Printer = 3
            ' Chr(253) separates the three "tmp" attributes, so GetDocument receives a single key
            ' of the form date1, separator, date2, separator, branch.
            fnsObject.GetDocument("COLLECTION_NOTE", dms.data("tmp", 1) & Chr(253) & dms.data("tmp", 2) & Chr(253) & dms.data("tmp", 3), False, dmsuser.BranchNo, False, 5, 1, True)
            ' The form closes only when GetDocument returns normally; on an exception the message
            ' goes to diagnostics and the form stays open.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmCollectionNotes.vb_btnPrint_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
