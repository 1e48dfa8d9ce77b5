' Wraps a core data service built from connection settings to run server programs and to read,
' write and size server files. Each operation has a blocking form, which waits on the async call
' through AsyncUtility.RunSync, and an async form. Both program-call forms return the reply as a
' DynamicArray after rewriting escape text.
Imports System.Threading.Tasks
Imports ClientApi.Core.Data
Imports Core.Services.DataService
Imports PrideRel
Imports Navigator.Core.Common
Imports Navigator.Core.Data.ClientApi.Core

Public Class DmsServerV2

    Private ReadOnly _dataService As ICoreDataService


    Public Sub New(settings As IConnectionSettings)
        ' CType throws InvalidCastException unless settings is a ConnectionSettings.
        _dataService = DataTransportServiceFactory.CreateTransportService(CType(settings, ConnectionSettings))
    End Sub

    Public Function CallProg(progName As String, parameter As DynamicArray) As DynamicArray
        ' Blocks the calling thread until the server program replies.
        Dim ret As String = AsyncUtility.RunSync(Function() _dataService.CallProgAsync(progName, parameter.StringVal))
        ' In VB "\r" is the two characters backslash and r, not a control character, so a reply of
        ' a\rb becomes aþb. Likewise \n becomes ý and \t becomes ü.
        ret = ret.Replace("\r", "þ").Replace("\n", "ý").Replace("\t", "ü")
        Return New DynamicArray With {.StringVal = ret}
    End Function


    Public Function ReadFile(serverFilePath As String) As Byte()
        Return AsyncUtility.RunSync(Function() _dataService.GetFileAsync(serverFilePath))
    End Function

    ''' <summary>
    ''' Offset and length go straight to the service, which reads only that slice of the file.
    ''' </summary>
    Public Function ReadFile(serverFilePath As String, offset As Integer, lenght As Integer) As Byte()
        Return AsyncUtility.RunSync(Function() _dataService.GetFileAsync(serverFilePath, offset, lenght))
    End Function

    Public Sub WriteFile(serverFilePath As String, data As Byte())
        AsyncUtility.RunSync(Function() _dataService.PostFileAsync(serverFilePath, data))
    End Sub

    Public Function GetFileSize(serverFilePath As String) As Integer
        ' The service's size result is converted with CInt, so callers always receive an Integer.
        Return CInt(AsyncUtility.RunSync(Function() _dataService.GetFileSizeAsync(serverFilePath)))
    End Function


    Public Async Function GetFileSizeAsync(serverFilePath As String) As Task(Of Integer)
        Return CInt(Await _dataService.GetFileSizeAsync(serverFilePath))
    End Function

    Public Async Function CallProgAsync(progName As String, parameter As DynamicArray) As Task(Of DynamicArray)
        Dim ret As String = Await _dataService.CallProgAsync(progName, parameter.StringVal)
        ' Applies the same text rewrite as CallProg, so both forms return identical arrays for the
        ' same reply.
        ret = ret.Replace("\r", "þ").Replace("\n", "ý").Replace("\t", "ü")
        Return New DynamicArray With {.StringVal = ret}
    End Function


    Public Async Function ReadFileAsync(serverFilePath As String) As Task(Of Byte())
        Return Await _dataService.GetFileAsync(serverFilePath)
    End Function

    Public Async Function ReadFileAsync(serverFilePath As String, offset As Integer, lenght As Integer) As Task(Of Byte())
        Return Await _dataService.GetFileAsync(serverFilePath, offset, lenght)
    End Function

    ''' <summary>
    ''' Completes when the post finishes and returns no value.
    ''' </summary>
    Public Async Function WriteFileAsync(serverFilePath As String, data As Byte()) As Task
        Await _dataService.PostFileAsync(serverFilePath, data)
    End Function

End Class
