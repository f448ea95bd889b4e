' Tests the numeric and formatting helpers: a prime sequence, statistics over decimals, byte sizes
' written and parsed, bytes shown as hex or bits, time span arithmetic, colours from hue with
' lightness or value, enum checks that allow flags, and parsing text to a nullable integer.
' Theories run several inputs through one check, such as each byte-size unit and the two hues that
' must both give red.
Imports System.Drawing
Imports System.Text
Imports ClrExtensions

Public Class MathFormattingTests

    ''' <summary>
    ''' Flags enum with bits 1 and 2. The value 3 is a defined combination, 4 sets an unknown bit,
    ''' and 5 mixes a known bit with an unknown one.
    ''' </summary>
    <Flags>
    Public Enum Access
        Read = 1
        Write = 2
    End Enum

    <Fact>
    Public Sub PrimesStartAtTwoAndGoOnInOrder()
        Assert.Equal({2, 3, 5, 7, 11, 13, 17, 19, 23, 29}, Primes().Take(10))
        Assert.Equal(7919, Primes().ElementAt(999))
    End Sub

    <Fact>
    Public Sub StatisticsOfASmallList()
        Dim values As IList(Of Decimal) = {2D, 4D, 4D, 4D, 5D, 5D, 7D, 9D}
        ' The mean of these eight values is 5 and the squared deviations sum to 32. Dividing by
        ' the count 8, not by 7, gives variance 4 and standard deviation 2.
        Assert.Equal(2D, values.StandardDeviation)
        Assert.Equal({4D}, values.Mode)
        ' The squares sum to 232, which divided by 8 gives 29, and the square root of 29 rounds to
        ' 5.385165.
        Assert.Equal(5.385165D, Math.Round(values.RootMeanSquare, 6))
        Assert.Equal(1D, MeanAbsoluteError(New Decimal() {3D, 5D, 2D}, New Decimal() {2D, 5D, 4D}))
        Assert.Equal(0.01D, Pow10(-2))
        Assert.Equal(1.23D, 1.239D.TruncatePrecision(2))
        Assert.Equal(0.25, 2.0.Pow(-2))
        Assert.Equal(3.0, 9.0.Pow(0.5))
    End Sub

    <Fact>
    Public Sub ByteSizeRoundTrip()
        ' 1536 is 1.5 times 1024, so the units step by 1024. Each size in the loop must parse back
        ' to the same byte count.
        Assert.Equal("1.5 KB", 1536L.ToByteSize)
        For Each size In {512L, 1536L, 5 * MB, 3 * GB + 512 * MB}
            Assert.Equal(size, size.ToByteSize.ParseByteSize)
        Next
    End Sub

    <Theory>
    <InlineData("10 B", 10L)>
    <InlineData("2KB", 2048L)>
    <InlineData("1.5 mb", 1572864L)>
    <InlineData("3 GB", 3221225472L)>
    <InlineData("7", 7L)>
    Public Sub ParseByteSizeReadsEachUnit(ByVal text As String, ByVal expected As Long)
        ' Text without a unit is taken as bytes, units ignore case, and the space before the unit
        ' is optional, as in 2KB and 1.5 mb.
        Assert.Equal(expected, ParseByteSize(text))
    End Sub

    <Theory>
    <InlineData("ten KB")>
    Public Sub ParseByteSizeRefusesBadText(ByVal text As String)
        Assert.Throws(Of FormatException)(Function() ParseByteSize(text))
    End Sub

    <Fact>
    Public Sub BytesAsGroupedHexAndAsBits()
        Dim bytes As Byte() = {&HA, &HFF, &H10, &H1}
        ' The number after the format sets how many bytes go in each space-separated group, and
        ' leaving it out gives no spaces. IsBitSet counts from the least significant bit, so &HA,
        ' which is 1010 in binary, has bit 3 set and bit 0 clear.
        Assert.Equal("0AFF 1001", bytes.ToString(ByteFormat.UpperCaseHex, 2))
        Assert.Equal("0aff1001", bytes.ToString(ByteFormat.LowerCaseHex))
        Assert.Equal("0A FF 10 01", bytes.ToString("X2", 1))
        Assert.Equal("00001010 11111111", bytes.Take(2).ToString(ByteFormat.Bits, 1))
        Assert.True(CByte(&HA).IsBitSet(3))
        Assert.False(CByte(&HA).IsBitSet(0))
        Assert.Equal("héllo", "héllo".ToByteArray(Encoding.UTF8).ToString(Encoding.UTF8))
    End Sub

    <Fact>
    Public Sub TruncatePrecisionCutsANegativeValueTowardsZero()
        ' Truncation moves towards zero, so -1.239 becomes -1.23 and not -1.24.
        Assert.Equal(-1.23D, (-1.239D).TruncatePrecision(2))
    End Sub

    <Fact>
    Public Sub ModeGivesEveryValueOfATie()
        Assert.Equal({2D, 3D}, Mode(New Decimal() {1D, 2D, 3D, 2D, 3D}))
    End Sub

    <Fact>
    Public Sub TimeSpansAddAndCompare()
        Dim span = TimeSpan.Zero.AddDays(1).AddHours(2).AddMinutes(3).AddSeconds(4).AddMilliseconds(5)
        Assert.Equal(New TimeSpan(1, 2, 3, 4, 5), span)
        Assert.Equal(span, TimeSpanExtension.Max(TimeSpan.Zero, span, TimeSpan.FromHours(1)))
        Assert.Equal(TimeSpan.Zero, TimeSpanExtension.Min(span, TimeSpan.Zero))
    End Sub

    <Fact>
    Public Sub MaxAndMinOfNoValuesThrow()
        Assert.Throws(Of InvalidOperationException)(Function() TimeSpanExtension.Max())
        Assert.Throws(Of InvalidOperationException)(Function() TimeSpanExtension.Min())
    End Sub

    <Fact>
    Public Sub ColourFromHslAndHsv()
        Assert.Equal(Color.FromArgb(64, 149, 191), FromHsl(200, 0.5, 0.5))
        Assert.Equal(Color.FromArgb(102, 170, 204), FromHsv(200, 0.5, 0.8))
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(360)>
    Public Sub HueZeroAndThreeSixtyAreRed(ByVal hue As Single)
        Assert.Equal(Color.FromArgb(255, 0, 0), FromHsl(hue, 1, 0.5))
        Assert.Equal(Color.FromArgb(255, 0, 0), FromHsv(hue, 1, 1))
    End Sub

    <Fact>
    Public Sub EnumIsDefinedTakesFlagCombinationsButNoOtherBits()
        Assert.True((Access.Read Or Access.Write).EnumIsDefined)
        Assert.False(CType(4, Access).EnumIsDefined)
        Assert.False(CType(5, Access).EnumIsDefined)
        Assert.False(CType(3, LineBreakMode).EnumIsDefined)
    End Sub

    <Fact>
    Public Sub CInt2GivesNothingForMissingText()
        Assert.Equal(1999, CInt2("1999"))
        Assert.Null(CInt2(Nothing))
        Assert.Null(CInt2(""))
    End Sub

End Class
