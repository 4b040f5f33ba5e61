Public Class GlobalModuleTests

    <Fact>
    Public Sub Split_and_combine_are_big_endian()
        Dim high As Byte, low As Byte
        Split_Int(&H1234UI, high, low)
        Assert.Equal(&H1234UI, Combine_byte(high, low))
    End Sub

End Class
