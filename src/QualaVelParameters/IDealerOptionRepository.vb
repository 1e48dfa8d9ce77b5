' Declares asynchronous operations to fetch, list, add, bulk import and delete dealer option data,
' mostly keyed by a page number string.
Option Explicit On

Imports PrideRel
Imports System.Threading.Tasks

Public Interface IDealerOptionRepository
    Function GetDealerOptionAsync(pageNo As String) As Task(Of DealerOptionModel)
    ''' <summary>
    ''' Returns the raw DynamicArray record for a page, unlike the method above, which returns the
    ''' model.
    ''' </summary>
    Function GetDealerOptionRecordAsync(pageNo As String) As Task(Of DynamicArray)
    Function GetDealerOptionsListAsync() As Task(Of List(Of DealerOptionModel))
    Function AddDealerOptionAsync(dealerOption As DealerOptionModel) As Task
    Function ImportDealerOptionsAsync(dealerOptionList As List(Of DealerOptionModel)) As Task
    Function DeleteDealerOptionAsync(dealerOption As DealerOptionModel) As Task
    ''' <summary>
    ''' Deletes by page number alone, whereas the method above takes a whole model.
    ''' </summary>
    Function DeletePageAsync(pageNo As String) As Task
End Interface
