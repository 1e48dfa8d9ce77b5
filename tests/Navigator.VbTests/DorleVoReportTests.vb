Imports System.Windows.Forms
Imports DorleVo
Imports Xunit

' Job 4 of DorleVo: a grid report filled from a server program's reply (WIN.REPORT.POPULATE,
' answered here in place of the server program) and filtered.
<Collection("DmsServer")>
Public Class DorleVoReportTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    <Fact>
    Public Sub ShowsAndFiltersAReportFilledByTheServer()
        Using form As New Form With {.Width = 700, .Height = 400}, report As New DmsReport With {.Name = "rptStock", .Dock = DockStyle.Fill}
            form.Controls.Add(report)
            form.Show()
            Dim reply = "Stock Listþ1þStock NoýMakeýPriceþ10ý10ýTM10þ100.1ýFORDý12500þ100.2ýVAUXHALLý8995þ100.3ýFORDý15000"
            Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.REPORT.POPULATE", reply}})
                Dim populate = report.PopulateCallAsync("WIN.STOCK.LIST", New PrideRel.DynamicArray With {.StringVal = "1ý2"})
                While Not populate.IsCompleted
                    Application.DoEvents()
                End While
                Assert.True(populate.Result)
                Assert.Equal("WIN.STOCK.LISTþ1ý2", answers.Calls.Single().Value)
            End Using
            Assert.Equal(3, report.DataRowCount)
            Assert.Equal("VAUXHALL", report(1, "Make"))
            Assert.Equal(8995D, report.DataView(1)("Price"))

            CType(report.MainView, DevExpress.XtraGrid.Views.Grid.GridView).ActiveFilterString = "[Make] = 'FORD'"
            Assert.Equal(2, report.VisibleRows)
            Assert.Equal("100.3", report(1, "Stock No"))
            report.ClearFilterView()
            Assert.Equal(3, report.VisibleRows)
        End Using
    End Sub
End Class
