''' <summary>
''' One dealer-fitted option as a row of an import file: a value of the MODEL.DATA record
''' "D.OPTS.TABLE.&lt;PageNo&gt;". Amounts in pounds; VatCode "Q" (qualifying) or "Z" (non qualifying).
''' Written for the build: the class is used by the code but was not in the tree.
''' </summary>
Public Class DealerOptionModel
    Public Property PageNo As String
    Public Property Description As String
    Public Property Price As Decimal
    Public Property VatCode As String
    Public Property Cost As Decimal
    Public Property Nominal As String
    Public Property Commission As Decimal
End Class
