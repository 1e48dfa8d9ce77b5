''' <summary>
''' Names for value and subvalue positions of a record and for report columns, as the pipeline
''' profit report writes them: DmsColumnNo.ColumnN is value (Vmc) N, DmsValueParameter.DefaultValue
''' the subvalue (Svmc) 0 that holds a field's own value, DmsColumn.ColumnN report column N.
''' </summary>
Public Enum DmsColumnNo
    Column7 = 7
End Enum

Public Enum DmsValueParameter
    DefaultValue = 0
End Enum

Public Enum DmsColumn
    Column0 = 0
End Enum
