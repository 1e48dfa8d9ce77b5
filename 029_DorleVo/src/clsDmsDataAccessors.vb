Imports System.Runtime.CompilerServices

''' <summary>
''' The get_/set_ accessor calls the callers make on clsDmsData's field properties (data, record,
''' Dcount, dataDate, datanumeric, datamr2). Visual Basic does not let code call a property's
''' accessors by name, so these hand each call on to the property.
''' </summary>
Public Module clsDmsDataAccessors

    <Extension()>
    Public Function get_data(dms As clsDmsData, RecordName As String, Optional Amc As Integer = 1, Optional Vmc As Integer = 0, Optional Svmc As Integer = 0) As String
        Return dms.data(RecordName, Amc, Vmc, Svmc)
    End Function

    <Extension()>
    Public Sub set_data(dms As clsDmsData, RecordName As String, Amc As Integer, Vmc As Integer, Svmc As Integer, value As String)
        dms.data(RecordName, Amc, Vmc, Svmc) = value
    End Sub

    <Extension()>
    Public Function get_record(dms As clsDmsData, RecordName As String) As PrideRel.DynamicArray
        Return dms.record(RecordName)
    End Function

    <Extension()>
    Public Sub set_record(dms As clsDmsData, RecordName As String, value As PrideRel.DynamicArray)
        dms.record(RecordName) = value
    End Sub

    <Extension()>
    Public Function get_Dcount(dms As clsDmsData, RecordName As String, Optional amc As Integer = 0, Optional vmc As Integer = 0) As Integer
        Return dms.Dcount(RecordName, amc, vmc)
    End Function

    <Extension()>
    Public Sub set_dataDate(dms As clsDmsData, RecordName As String, amc As Integer, vmc As Integer, svmc As Integer, value As String)
        dms.dataDate(RecordName, amc, vmc, svmc) = value
    End Sub

    <Extension()>
    Public Function get_datanumeric(dms As clsDmsData, RecordName As String, Optional amc As Integer = 1, Optional vmc As Integer = 0, Optional svmc As Integer = 0) As Long
        Return dms.datanumeric(RecordName, amc, vmc, svmc)
    End Function

    <Extension()>
    Public Function get_datamr2(dms As clsDmsData, RecordName As String, Optional amc As Integer = 1, Optional vmc As Integer = 0, Optional svmc As Integer = 0) As String
        Return dms.datamr2(RecordName, amc, vmc, svmc)
    End Function

End Module
