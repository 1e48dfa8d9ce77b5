' Lists a part's linked files and opens the one whose row is picked. The constructor stores the
' part as the "PartDetail" record, Load fills rptLinks from it, and each row selection reads that
' record's fields 26 and 28. Every handler logs exceptions through WriteDiagnostics instead of
' raising them.
Imports TalvoTia
Imports DorleVo
Imports EvlaTo

Public Class frmShowLinks
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal Part As PrideRel.DynamicArray)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        'Create the record passed as a parameter
        dms.CreateRecordOnly("PartDetail")
        ' This must be set before Load runs, because populateLinks reads it.
        dms.record("PartDetail") = Part

    End Sub

    Private Sub rptLinks_RowSelected(ByVal RowNo As Integer) Handles rptLinks.RowSelected
        Try
            ' RowNo + 1 maps grid row 0 to value 1 of fields 26 and 28. A "1" in field 28 means
            ' the file sits under FILES in the server root. Any other value, including empty,
            ' opens field 26 as a linked path.
            If dms.data("PartDetail", 28, RowNo + 1) = "1" Then
                ExternalFiles.ViewServerFile(System.IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerRootFolder(), "FILES\" & dms.data("PartDetail", 26, RowNo + 1)))
            Else
                ExternalFiles.ViewLinkedFile(dms.data("PartDetail", 26, RowNo + 1))
            End If
        Catch exError As Exception
            WriteDiagnostics("frmShowLinks_rptLinks_RowSelected - Error: " & exError.Message)
        End Try

    End Sub

    Private Sub frmShowLinks_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            populateLinks()
        Catch exError As Exception
            WriteDiagnostics("frmShowLinks_frmShowLinks_Load - Error: " & exError.Message)
        End Try

    End Sub

    Private Sub populateLinks()
        Try
            ' Columns show field 27 then field 26, with headers and widths paired by position.
            rptLinks.PopulateToDynArray(dms.record("PartDetail"), New Integer() {27, 26}, New String() {"Description", "Filename"}, New String() {"100", "100"})
        Catch exError As Exception
            WriteDiagnostics("frmShowLinks_populateLinks - Error: " & exError.Message)
        End Try
    End Sub
End Class
