Imports PrideRel
Imports Xunit

Public Class PrideRelTests
    <Fact>
    Public Sub DynamicArrayPacksAndUnpacksAttributesValuesAndSubvalues()
        Dim rec As New DynamicArray()
        rec.Replace(1, "NAME")
        rec.Replace(2, 1, "A")
        rec.Replace(2, 2, "B")
        Assert.Equal("NAME" & ChrW(254) & "A" & ChrW(253) & "B", rec.StringVal)
        Dim back As New DynamicArray()
        back.StringVal = rec.StringVal
        Assert.Equal("B", back.Extract(2, 2))
    End Sub
End Class
