Imports Xunit

''' <summary>The public modules that other programs read.</summary>
Public Class LibraryTests

    <Fact>
    Public Sub Gy5TablesAreWhole()
        Assert.Equal(39, gy5.Távolságok.Város.Length)
        Assert.Equal("Budapest", gy5.Távolságok.Város(3))
        Assert.Equal("Gödöllő", gy5.Távolságok.Város(10))
        ' Távolság is indexed by positions in Város, so this checks the distance from Budapest to
        ' Gödöllő.
        Assert.Equal(32, gy5.Távolságok.Távolság(3, 10))
        ' Every pair of the 39 cities is checked: zero on the diagonal, and the same distance both
        ' ways; the message names the failing pair.
        For i As Integer = 0 To 38
            Assert.Equal(0, gy5.Távolságok.Távolság(i, i))
            For j As Integer = 0 To 38
                Assert.True(gy5.Távolságok.Távolság(i, j) = gy5.Távolságok.Távolság(j, i), i & ", " & j)
            Next
        Next
        Assert.Equal(89, gy5.Nevek.Név.Length)
        ' Név, Magasság and Fiú must have equal lengths, so any index that is valid in one is
        ' valid in all three.
        Assert.Equal(gy5.Adat.Név.Length, gy5.Adat.Magasság.Length)
        Assert.Equal(gy5.Adat.Név.Length, gy5.Adat.Fiú.Length)
    End Sub

    <Fact>
    Public Sub Gy2AdatHoldsTheHeights()
        Assert.Equal(175, gy2.Adat.Magasság(1))
    End Sub

    <Fact>
    Public Sub Gy6TömbHoldsFiveNames()
        Assert.Equal("Aliz, Béla, Cili, Dani, Ernő", String.Join(", ", gy6.Tömb.Név))
    End Sub

End Class
