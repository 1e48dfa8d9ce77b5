' Reads and writes dealer options held in MODEL.DATA through one shared clsDmsData, and returns
' finished Tasks, since every call runs synchronously. ReadPage loads a page into the single
' "Page" record and returns its option count. ToModel and the add and delete methods then work on
' that loaded record. Because each read replaces "Page", a page must be read right before its
' values are mapped or changed.
Imports System.Threading.Tasks
Imports PrideRel

''' <summary>
''' Dealer options kept in MODEL.DATA: the page list in "DEALER.OPTION.TABLES" and each page's
''' options in "D.OPTS.TABLE.&lt;page&gt;", one value per option, in the fields frmMaintDealerOptions
''' shows (1 description, 2 price, 3 cost, 4 VAT rate position, 11 nominal, 12 commission).
''' Written for the build: the class is used by the code but was not in the tree.
''' </summary>
Public Class DealerOptionRepository
    Implements IDealerOptionRepository

    ''' <summary>
    ''' Holds the "Page" and "PageList" records that all methods share.
    ''' </summary>
    Private ReadOnly _dms As New DorleVo.clsDmsData

    ''' <summary>
    ''' Passing lock = True takes a read lock, which the add and delete paths use before WriteRecord
    ''' or DeleteRecord.
    ''' </summary>
    Private Function ReadPage(pageNo As String, Optional lock As Boolean = False) As Integer
        _dms.createrecord("Page", "MODEL.DATA", "D.OPTS.TABLE." & pageNo,
                          If(lock, DorleVo.clsDmsData.ReadAction.ReadLock, DorleVo.clsDmsData.ReadAction.ReadRecord))
        Return _dms.Dcount("Page")
    End Function

    ''' <summary>
    ''' Field 4 holds "0" for Z, and any other value reads back as Q. Price and cost come from
    ''' subvalue 1 of value n.
    ''' </summary>
    Private Function ToModel(pageNo As String, n As Integer) As DealerOptionModel
        Return New DealerOptionModel With {.PageNo = pageNo, .Description = _dms.data("Page", 1, n),
            .Price = CDec(_dms.datamr2("Page", 2, n, 1)), .Cost = CDec(_dms.datamr2("Page", 3, n, 1)),
            .VatCode = If(_dms.data("Page", 4, n) = "0", "Z", "Q"), .Nominal = _dms.data("Page", 11, n),
            .Commission = CDec(_dms.datamr2("Page", 12, n))}
    End Function

    Public Function GetDealerOptionAsync(pageNo As String) As Task(Of DealerOptionModel) Implements IDealerOptionRepository.GetDealerOptionAsync
        ' Only the first option of the page is returned, or Nothing when the page has none.
        Return Task.FromResult(If(ReadPage(pageNo) > 0, ToModel(pageNo, 1), Nothing))
    End Function

    Public Function GetDealerOptionRecordAsync(pageNo As String) As Task(Of DynamicArray) Implements IDealerOptionRepository.GetDealerOptionRecordAsync
        ReadPage(pageNo)
        Return Task.FromResult(_dms.record("Page"))
    End Function

    ''' <summary>
    ''' Pages are read by their position in the list, 1 to its count, not by the text stored there.
    ''' </summary>
    Public Function GetDealerOptionsListAsync() As Task(Of List(Of DealerOptionModel)) Implements IDealerOptionRepository.GetDealerOptionsListAsync
        Dim list As New List(Of DealerOptionModel)
        _dms.createrecord("PageList", "MODEL.DATA", "DEALER.OPTION.TABLES")
        For p = 1 To _dms.Dcount("PageList")
            For n = 1 To ReadPage(CStr(p))
                list.Add(ToModel(CStr(p), n))
            Next
        Next
        Return Task.FromResult(list)
    End Function

    Public Function AddDealerOptionAsync(dealerOption As DealerOptionModel) As Task Implements IDealerOptionRepository.AddDealerOptionAsync
        ' The new option is appended. For example, a page holding 2 options gets it at position 3.
        Dim n = ReadPage(dealerOption.PageNo, True) + 1
        _dms.data("Page", 1, n) = dealerOption.Description
        _dms.datamr2("Page", 2, n, 1) = CStr(dealerOption.Price)
        _dms.datamr2("Page", 3, n, 1) = CStr(dealerOption.Cost)
        ' Any VatCode other than Z, in either case, is stored as "1".
        _dms.data("Page", 4, n) = If(UCase(dealerOption.VatCode) = "Z", "0", "1")
        _dms.data("Page", 11, n) = dealerOption.Nominal
        _dms.datamr2("Page", 12, n) = CStr(dealerOption.Commission)
        _dms.WriteRecord("Page")
        Return Task.CompletedTask
    End Function

    ''' <summary>Options whose VAT code is other than Q or Z, or that name no page, are rejected.</summary>
    Public Async Function ImportDealerOptionsAsync(dealerOptionList As List(Of DealerOptionModel)) As Task Implements IDealerOptionRepository.ImportDealerOptionsAsync
        ' Each accepted option is appended in list order, with its own locked read and write.
        For Each dealerOption In dealerOptionList
            If Trim(dealerOption.PageNo) <> "" AndAlso (UCase(Trim(dealerOption.VatCode)) = "Q" OrElse UCase(Trim(dealerOption.VatCode)) = "Z") Then
                Await AddDealerOptionAsync(dealerOption)
            End If
        Next
    End Function

    Public Function DeleteDealerOptionAsync(dealerOption As DealerOptionModel) As Task Implements IDealerOptionRepository.DeleteDealerOptionAsync
        Dim count = ReadPage(dealerOption.PageNo, True)
        ' The scan runs from last to first and stops at the first match, so only the last option
        ' with that description is removed.
        For n = count To 1 Step -1
            If _dms.data("Page", 1, n) = dealerOption.Description Then
                For x As Integer = 1 To 17
                    _dms.Delete("Page", x, n, 0)
                Next
                Exit For
            End If
        Next
        ' The record is written back even when no description matched.
        _dms.WriteRecord("Page")
        Return Task.CompletedTask
    End Function

    Public Function DeletePageAsync(pageNo As String) As Task Implements IDealerOptionRepository.DeletePageAsync
        ReadPage(pageNo, True)
        ' Only the page record is deleted. The page list in "DEALER.OPTION.TABLES" is not changed
        ' here.
        _dms.DeleteRecord("Page")
        Return Task.CompletedTask
    End Function
End Class
