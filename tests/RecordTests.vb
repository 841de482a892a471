''' <summary>
''' Pins the byte layouts. Four-argument Color takes alpha first and writes B, G, R, A.
''' Three-argument Color sets alpha to 255. Channels clamp to 0–255. UV writes U then V as
''' little-endian 16-bit values.
''' </summary>
Public Class RecordTests
    <Fact>
    Public Sub ColorWritesBGRAAndThreeArgumentsIsOpaque()
        Assert.Equal(New Byte() {4, 3, 2, 1}, New Color(1, 2, 3, 4).GetBytes())
        Assert.Equal(New Byte() {30, 20, 10, 255}, New Color(10, 20, 30).GetBytes())
    End Sub

    <Fact>
    Public Sub ColorClampsChannelsTo0To255()
        Assert.Equal(New Byte() {0, 128, 0, 255}, New Color(300, -5, 128, 0).GetBytes())
    End Sub

    <Fact>
    Public Sub UVWritesUThenVInHostByteOrder()
        Assert.Equal(New Byte() {&H34, &H12, &HFE, &HFF}, New UV(&H1234, -2).GetBytes())
    End Sub
End Class
