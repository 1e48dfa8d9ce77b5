' Exercises clsDmsData end to end against the server fixture shared by the DmsServer collection.
' Records written through one instance are read back through a fresh one, files go to the server
' and come back byte for byte, and server program replies are checked both as sent and as parsed.
' The fixture's Answering scope supplies canned replies by program name and records each call as a
' program and data pair, so assertions can check what the client sent. A record name is a handle
' on its own instance: createrecord or CreateRecordOnly must come before data, WriteRecord or
' record use that name.
Imports DorleVo
Imports Xunit

' DorleVo: server programs, records and files through clsDmsData, against
' the DMS server stand-in, behind the licence check (the session as a granted login leaves it).
<Collection("DmsServer")>
Public Class DorleVoDataTests
    ''' <summary>
    ''' Injected by xUnit as the collection fixture, so every class in the DmsServer collection
    ''' talks to the same server.
    ''' </summary>
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    <Fact>
    Public Sub WritesAnItemAndAFileAndReadsThemBack()
        Dim dms As New clsDmsData
        ' Reading a key with nothing stored yet leaves the record empty rather than failing, as
        ' the next assertion shows.
        dms.createrecord("Job", "WORKS.JOBS", "J*100.1", clsDmsData.ReadAction.ReadRecord)
        Assert.Equal("", dms.record("Job").StringVal)
        dms.data("Job", 1) = "Service~MOT"
        ' The extra indexes reach a value and subvalue inside field 2; reading back at the same
        ' three indexes shows they address one slot.
        dms.data("Job", 2, 2, 3) = "Oil"
        dms.dataDate("Job", 3) = "2024-02-29"
        dms.datanumeric("Job", 4) = 1250
        dms.WriteRecord("Job")

        ' A second instance with its own record name must fetch from the server, so these checks
        ' prove the write reached it and was not only held locally.
        Dim other As New clsDmsData
        other.createrecord("Copy", "WORKS.JOBS", "J*100.1", clsDmsData.ReadAction.ReadRecord)
        Assert.Equal("Service~MOT", other.data("Copy", 1))
        Assert.Equal("Oil", other.data("Copy", 2, 2, 3))
        ' The raw field holds the stored form that dataDate wrote, not the ISO text given, and
        ' dataDate turns it back into dd/MM/yy on read.
        Assert.Equal("20514", other.data("Copy", 3))
        Assert.Equal("29/02/24", other.dataDate("Copy", 3))
        Assert.Equal(1250L, other.datanumeric("Copy", 4))

        ' CR, LF and values up to 255 are included so that any text conversion during transfer
        ' would change the bytes and fail the comparison.
        Dim bytes As Byte() = {0, 1, 13, 10, 126, 254, 255, 7}
        dms.WriteFile("D:\dms\letters\Quote 7.doc", bytes)
        Assert.Equal(bytes.Length, dms.GetFileSize("D:\dms\letters\Quote 7.doc"))
        Assert.Equal(bytes, dms.ReadFile("D:\dms\letters\Quote 7.doc"))
        ' Offset 2 with length 3 takes the bytes at indexes 2, 3 and 4: 13, 10 and 126.
        Assert.Equal(New Byte() {13, 10, 126}, dms.ReadFile("D:\dms\letters\Quote 7.doc", 2, 3))
        ' A missing file reports size 0 and reads as Nothing instead of throwing.
        Assert.Equal(0, dms.GetFileSize("D:\dms\letters\none.doc"))
        Assert.Null(dms.ReadFile("D:\dms\letters\none.doc"))
    End Sub

    <Fact>
    Public Sub CallsAServerProgramAndTurnsItsReplyIntoADataSet()
        Dim dms As New clsDmsData
        ' A record with no file or key, used only to carry the program's argument.
        dms.CreateRecordOnly("req")
        dms.data("req", 1) = "100.1"
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
            {"WIN.STOCK.VALUES", "Stock NoýValueýIn StockýBoughtþ10ýTM10ýBýDþ100.1ý123.45ý1ý2024-02-01þ100.2ýn/aý0ýnever"}})
            ' The first þ-separated segment names the columns, the second gives one entry per
            ' column, and the two remaining segments become the two rows.
            Dim table = dms.GetDataSet(dms.CallProg("WIN.STOCK.VALUES", dms.record("req"))).Tables("Data")
            ' Exactly one call is made, and the data sent is the record's text, which is field 1
            ' alone.
            Assert.Equal("WIN.STOCK.VALUES", answers.Calls.Single().Key)
            Assert.Equal("100.1", answers.Calls.Single().Value)
            Assert.Equal(2, table.Rows.Count)
            Assert.Equal(123.45D, table.Rows(0)("Value"))
            Assert.Equal(True, table.Rows(0)("In Stock"))
            Assert.Equal(New Date(2024, 2, 1), CDate(table.Rows(0)("Bought")).Date)
            ' Values that cannot be read for their column, n/a and never, become DBNull, while 0
            ' in In Stock reads as False.
            Assert.Equal(DBNull.Value, table.Rows(1)("Value"))
            Assert.Equal(False, table.Rows(1)("In Stock"))
            Assert.Equal(DBNull.Value, table.Rows(1)("Bought"))
        End Using
    End Sub

    ' Transactional mail settings: the groups are saved back from the first multivalue on, where
    ' the settings read them, so a saved group list reads back whole.
    <Fact>
    Public Sub SavesTheMailGroupsWhereItReadsThem()
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
            {"WIN.JMAIL.PARAMS", "1þuserþpassþU1þ7þMOT"}, {"WIN.JMAIL.PARAMS.SAVE", "1"}})
            ' Constructing the settings reads WIN.JMAIL.PARAMS; SaveSettings later calls
            ' WIN.JMAIL.PARAMS.SAVE, whose data is split on þ below.
            Dim mail As New DmsJangomail("1")
            mail.AddNewGroup(New DmsJangomail.TransactionGroup("8", "Service"))
            mail.SaveSettings()
            Dim saved = answers.Calls.Last(Function(c) c.Key = "WIN.JMAIL.PARAMS.SAVE").Value.Split("þ"c)
            ' Group id 8 is appended after the existing 7, and its name goes in upper-cased beside
            ' MOT.
            Assert.Equal("7ý8", saved(4))
            Assert.Equal("MOTýSERVICE", saved(5))
        End Using
    End Sub

    ' An instance made for a named server (as the forms download makes it) calls server programs
    ' like any other.
    <Fact>
    Public Sub CallsAServerProgramThroughAnInstanceMadeForAServer()
        Dim dms As New clsDmsData("127.0.0.1", True)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.STOCK.VALUES", "100.1ý123.45"}})
            ' The fixture's reply comes back unchanged as the result's StringVal.
            Assert.Equal("100.1ý123.45", dms.CallProg("WIN.STOCK.VALUES", New PrideRel.DynamicArray With {.StringVal = "100.1"}).StringVal)
        End Using
    End Sub
End Class
