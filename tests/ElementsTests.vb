' The element collection and the data that Periodic_Table loads into it.
Public Class ElementsTests

    <Fact>
    Public Sub ItemReturnsWhatAddAdded()
        ' Indexes are zero-based, so the second Add sits at 1; Assert.Same checks that the very
        ' instance comes back.
        Dim List As New Elements
        Dim First As New Element, Second As New Element
        List.Add(First)
        List.Add(Second)
        Assert.Same(Second, List(1))
    End Sub

    <Fact>
    Public Sub RemoveIgnoresAnIndexOutOfRange()
        Dim List As New Elements
        ' Remove ignores an empty list and any index outside 0 to Count - 1; removing index 0 then
        ' moves Second down to it.
        List.Remove(0)
        Assert.Equal(0, List.Count)
        Dim First As New Element, Second As New Element
        List.Add(First)
        List.Add(Second)
        List.Remove(2)
        List.Remove(-1)
        Assert.Equal(2, List.Count)
        List.Remove(0)
        Assert.Same(Second, List(0))
    End Sub

    <Fact>
    Public Sub ItemOutOfRangeThrows()
        Dim List As New Elements
        List.Add(New Element)
        ' Unlike Remove, the indexer throws ArgumentOutOfRangeException for a missing index.
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() List(1))
    End Sub

    <Fact>
    Public Sub PeriodicTableHoldsTheElementsInOrderOnce()
        ' Elements is Shared, so making two Periodic_Table instances must still leave each element
        ' listed once.
        Dim Table As New Periodic_Table, Again As New Periodic_Table
        Assert.Equal(118, Periodic_Table.Elements.Count)
        For N = 1 To 118
            Assert.Equal(N, Periodic_Table.Elements(N - 1).Atomic_Number)
        Next
        Dim Hydrogen = Periodic_Table.Elements(0)
        Assert.Equal({"H", "Nonmetal", "1"}, {Hydrogen.Symbol, Hydrogen.Series, CStr(Hydrogen.Period)})
        Assert.Equal(2862.0, Periodic_Table.Elements(25).Boiling_Point)
        Assert.Equal("Og", Periodic_Table.Elements(117).Symbol)
        ' Oganesson has no known boiling point, so Boiling_Point holds Nothing.
        Assert.Null(Periodic_Table.Elements(117).Boiling_Point)
    End Sub

    <Fact>
    Public Sub EverySeriesIsOneThatTheTilesColour()
        ' These are the exact strings the tiles match, spelling included, so a series outside them
        ' would be painted red.
        Dim Colored = {"Nonmetal", "NobleGase", "AlkaliMetal", "AlkalineEarthMetal", "Metalloid", "Halogen",
                       "TransitionMetal", "Lanthanide", "Actinide", "PoorMetal", "Unknown"}
        For Each Elem As Element In Periodic_Table.Elements
            Assert.Contains(Elem.Series, Colored)
        Next
    End Sub
End Class
