Imports PrideRel
Imports Xunit

Public Class PrideRelTests
    <Fact>
    Public Sub DynamicArrayPacksAndUnpacksAttributesValuesAndSubvalues()
        Dim rec As New DynamicArray()
        rec.Replace(1, "NAME")
        rec.Replace(2, 1, "A")
        rec.Replace(2, 2, "B")
        rec.Replace(3, 1, 2, "S2")
        Assert.Equal("NAME" & ChrW(254) & "A" & ChrW(253) & "B" & ChrW(254) & ChrW(252) & "S2", rec.StringVal)
        Dim back As New DynamicArray()
        back.StringVal = rec.StringVal
        Assert.Equal("B", back.Extract(2, 2))
        Assert.Equal("S2", back.Extract(3, 1, 2))
        Assert.Equal(2, back.Locate("B", 2))
        Assert.Equal(2, back.Locate("S2", 3, 1))
        Assert.Equal(-1, back.Locate("missing", 2))
    End Sub
End Class
