' Checks the PrideRel DynamicArray record: values set by attribute, value and subvalue position
' pack into one string joined by ChrW(254), ChrW(253) and ChrW(252), and they read back from that
' string. Locate, Insert, Replace, Delete and DCount act on the level they are given, without
' dropping or leaving values.
Imports PrideRel
Imports Xunit

Public Class PrideRelTests
    <Fact>
    Public Sub DynamicArrayPacksAndUnpacksAttributesValuesAndSubvalues()
        Dim rec As New DynamicArray()
        rec.Replace(1, "NAME")
        rec.Replace(2, 1, "A")
        rec.Replace(2, 2, "B")
        ' Subvalue 2 of an empty attribute 3 packs as an empty subvalue 1, a 252 mark and then
        ' "S2", as the expected string shows.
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

    <Fact>
    Public Sub DynamicArrayReplacesAndInsertsWithoutLosingOrKeepingStaleData()
        Dim AM = ChrW(254), VM = ChrW(253), SVM = ChrW(252)
        Dim rec As New DynamicArray()
        rec.StringVal = "A" & AM & "X" & VM & "Y" & VM & "Z" & AM & "P" & SVM & "Q"
        rec.Insert(3, "NEW")
        Assert.Equal("A" & AM & "X" & VM & "Y" & VM & "Z" & AM & "NEW" & AM & "P" & SVM & "Q", rec.StringVal)
        rec.Replace(2, "B" & VM & "C")
        Assert.Equal(2, rec.DCount(2))
        Assert.Equal("B" & VM & "C", rec.Extract(2))
        ' Replacing subvalue 1 ("P") with a value that holds its own 252 mark gives "R", "S" and
        ' then the old subvalue "Q".
        rec.Replace(4, 1, 1, "R" & SVM & "S")
        Assert.Equal("R" & SVM & "S" & SVM & "Q", rec.Extract(4))
        rec.Delete(1, 1)
        ' Locate with no position searches attributes, so deleting value 1 of attribute 1 leaves
        ' "NEW" at attribute 3.
        Assert.Equal(3, rec.Locate("NEW"))
    End Sub
End Class
