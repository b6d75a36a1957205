Public Class Fnv1aHashTests

    <Fact>
    Public Sub ComputeHashWrapsModulo2To32OverUtf16CodeUnits()
        Assert.Equal(&HE40C292CUI, Ax65.Fnv1aHash.ComputeHash("a"))
        Assert.Equal(&HBF9CF968UI, Ax65.Fnv1aHash.ComputeHash("foobar"))
        Assert.Equal(2166136261UI, Ax65.Fnv1aHash.ComputeHash(Nothing))
        Assert.Equal(2166136261UI, Ax65.Fnv1aHash.ComputeHash(""))
        ' U+20AC is mixed in as one code unit, not as its three UTF-8 bytes.
        Assert.Equal(&HA93E2C4BUI, Ax65.Fnv1aHash.ComputeHash(ChrW(&H20AC)))
    End Sub

End Class
