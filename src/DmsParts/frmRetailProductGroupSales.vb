''' <summary>
''' Sales history view for one part: the constructor keeps the part number in a "PartNo" record, and
''' Load passes that record to WIN.RETAIL.SALES.HISTORY on rptHistory.
''' </summary>
Public Class frmRetailProductGroupSales
    Inherits TalvoTia.frmDmsBase

#Region "frmRetailProductGroupSales_Load"
    Private Sub frmRetailProductGroupSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
        
            rptHistory.PopulateCallAsync("WIN.RETAIL.SALES.HISTORY", dms.get_record("PartNo"), False)
        
        Catch ex As Exception
            WriteDiagnostics("frmRetailProductGroupSales_frmRetailProductGroupSales_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

    Public Sub New(ByVal PartNo As String)
        MyBase.New()
        InitializeComponent()
        ' This is filled in the constructor, so it is ready before the Load event reads it.
        dms.CreateRecordOnly("PartNo")
        dms.set_data("PartNo", 1, 0, 0, PartNo)
    End Sub

End Class
