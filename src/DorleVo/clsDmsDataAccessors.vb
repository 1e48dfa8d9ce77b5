' Extension methods that let callers reach clsDmsData's parameterized properties and a few of its
' methods through accessor-style and alternative names. Each body forwards its arguments unchanged
' in one statement. The module keeps no state, so every read and write acts on the clsDmsData
' instance passed as dms, and any rules on record names or positions belong to the properties
' themselves. The Imports is needed for the Extension attribute that makes the first parameter the
' receiver. Getters such as get_data default Amc to 1 and the lower levels to 0, so a call with
' only a record name reads position 1.
Imports System.Runtime.CompilerServices

''' <summary>
''' The get_/set_ accessor calls the callers make on clsDmsData's field properties (data, record,
''' Dcount, dataDate, datanumeric, datamr2). Visual Basic does not let code call a property's
''' accessors by name, so these hand each call on to the property.
''' </summary>
Public Module clsDmsDataAccessors

    ''' <summary>
    ''' Because of the Extension attribute, a caller writes dms.get_data("X") and dms binds to the
    ''' first parameter. The other arguments reach the data property in the same order.
    ''' </summary>
    <Extension()>
    Public Function get_data(dms As clsDmsData, RecordName As String, Optional Amc As Integer = 1, Optional Vmc As Integer = 0, Optional Svmc As Integer = 0) As String
        Return dms.data(RecordName, Amc, Vmc, Svmc)
    End Function

    ' Control and Input are the names some callers give Amc and the value (Control:=, Input:=).
    <Extension()>
    Public Sub set_data(dms As clsDmsData, RecordName As String, Control As Integer, Optional Vmc As Integer = 0, Optional Svmc As Integer = 0, Optional Input As String = "")
        ' Control becomes the property's first index and Input the assigned value. Input sits last
        ' so the index parameters can come first, and a call that leaves it out assigns its
        ' default.
        dms.data(RecordName, Control, Vmc, Svmc) = Input
    End Sub

    <Extension()>
    Public Function get_record(dms As clsDmsData, RecordName As String) As PrideRel.DynamicArray
        Return dms.record(RecordName)
    End Function

    <Extension()>
    Public Sub set_record(dms As clsDmsData, RecordName As String, value As PrideRel.DynamicArray)
        dms.record(RecordName) = value
    End Sub

    ''' <summary>
    ''' Dcount defaults amc to 0 rather than the 1 the value getters use, so dms.get_Dcount("X")
    ''' passes 0 for both levels.
    ''' </summary>
    <Extension()>
    Public Function get_Dcount(dms As clsDmsData, RecordName As String, Optional amc As Integer = 0, Optional vmc As Integer = 0) As Integer
        Return dms.Dcount(RecordName, amc, vmc)
    End Function

    ''' <summary>
    ''' Like every setter here, amc is required and value is optional and last, so the call maps
    ''' directly onto an indexed property assignment.
    ''' </summary>
    <Extension()>
    Public Sub set_dataDate(dms As clsDmsData, RecordName As String, amc As Integer, Optional vmc As Integer = 0, Optional svmc As Integer = 0, Optional value As String = "")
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

    <Extension()>
    Public Function get_dataDate(dms As clsDmsData, RecordName As String, Optional amc As Integer = 1, Optional vmc As Integer = 0, Optional svmc As Integer = 0) As String
        Return dms.dataDate(RecordName, amc, vmc, svmc)
    End Function

    <Extension()>
    Public Sub set_datanumeric(dms As clsDmsData, RecordName As String, amc As Integer, Optional vmc As Integer = 0, Optional svmc As Integer = 0, Optional value As Long = 0)
        dms.datanumeric(RecordName, amc, vmc, svmc) = value
    End Sub

    <Extension()>
    Public Sub set_datamr2(dms As clsDmsData, RecordName As String, amc As Integer, Optional vmc As Integer = 0, Optional svmc As Integer = 0, Optional value As String = "")
        dms.datamr2(RecordName, amc, vmc, svmc) = value
    End Sub

    ''' <summary>
    ''' Unlike get_dataDate, amc has no default here, so a caller must name the position.
    ''' get_sumdata and get_DataObject work the same way.
    ''' </summary>
    <Extension()>
    Public Function get_dataTime(dms As clsDmsData, RecordName As String, amc As Integer, Optional vmc As Integer = 0, Optional svmc As Integer = 0) As String
        Return dms.dataTime(RecordName, amc, vmc, svmc)
    End Function

    <Extension()>
    Public Sub set_dataTime(dms As clsDmsData, RecordName As String, amc As Integer, Optional vmc As Integer = 0, Optional svmc As Integer = 0, Optional value As String = "")
        dms.dataTime(RecordName, amc, vmc, svmc) = value
    End Sub

    <Extension()>
    Public Function get_sumdata(dms As clsDmsData, RecordName As String, Amc As Integer, Optional Vmc As Integer = 0, Optional Svmc As Integer = 0) As Integer
        Return dms.sumdata(RecordName, Amc, Vmc, Svmc)
    End Function

    <Extension()>
    Public Function get_DataObject(dms As clsDmsData, recordName As String, amc As Integer, Optional vmc As Integer = 0, Optional svmc As Integer = 0) As String
        Return dms.DataObject(recordName, amc, vmc, svmc)
    End Function

    ''' <summary>
    ''' InsertData is assigned like a property, so this goes through its setter with the four
    ''' indexes and the value.
    ''' </summary>
    <Extension()>
    Public Sub set_InsertData(dms As clsDmsData, RecordName As String, amc As Integer, Optional vmc As Integer = 0, Optional svmc As Integer = 0, Optional value As String = "")
        dms.InsertData(RecordName, amc, vmc, svmc) = value
    End Sub

    <Extension()>
    Public Function get_Id(dms As clsDmsData, RecordName As String) As String
        Return dms.Id(RecordName)
    End Function

    ''' <summary>
    ''' NumberId is passed straight to GetNextNumber, which decides what repeated calls return.
    ''' </summary>
    <Extension()>
    Public Function get_GetNextNumber(dms As clsDmsData, NumberId As String) As String
        Return dms.GetNextNumber(NumberId)
    End Function

    <Extension()>
    Public Function get_VatRate(dms As clsDmsData, RateCode As Integer) As Decimal
        Return dms.VatRate(RateCode)
    End Function

    ' read: the name callers use for the record property's getter.
    <Extension()>
    Public Function read(dms As clsDmsData, RecordName As String) As PrideRel.DynamicArray
        ' read and get_record call the same record getter, so they always return the same result
        ' for a name.
        Return dms.record(RecordName)
    End Function

    ' createrecord as some callers write it with named arguments (ID:=, modeCode:=).
    <Extension()>
    Public Function createrecord(dms As clsDmsData, RecordName As String, FileName As String, ID As String, Optional modeCode As clsDmsData.ReadAction = clsDmsData.ReadAction.ReadRecord) As Boolean
        ' The call goes to clsDmsData's own createrecord, because Visual Basic prefers an
        ' applicable instance member over an extension. This keeps the method from calling itself.
        Return dms.createrecord(RecordName, FileName, ID, modeCode)
    End Function

    ' DataMC, Numeric and calc: other names callers use for data, datanumeric and CallProg.
    <Extension()>
    Public Function DataMC(dms As clsDmsData, RecordName As String, Optional Amc As Integer = 1, Optional Vmc As Integer = 0, Optional Svmc As Integer = 0) As String
        ' DataMC and get_data forward the same arguments with the same defaults.
        Return dms.data(RecordName, Amc, Vmc, Svmc)
    End Function

    <Extension()>
    Public Function Numeric(dms As clsDmsData, RecordName As String, Optional amc As Integer = 1, Optional vmc As Integer = 0, Optional svmc As Integer = 0) As Long
        Return dms.datanumeric(RecordName, amc, vmc, svmc)
    End Function

    ''' <summary>
    ''' calc only renames CallProg; parameters is handed over as it is and CallProg's result is
    ''' returned.
    ''' </summary>
    <Extension()>
    Public Function calc(dms As clsDmsData, progName As String, parameters As PrideRel.DynamicArray) As PrideRel.DynamicArray
        Return dms.CallProg(progName, parameters)
    End Function

End Module
