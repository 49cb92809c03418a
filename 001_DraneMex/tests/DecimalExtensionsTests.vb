''' <summary>
''' Fixes the behaviour of the money helpers under nl-NL, and restores the previous culture in
''' Finally so other tests keep theirs. Midpoints round away from zero, so 2.345 becomes 2.35. The
''' price text shows the euro sign, a thousands dot and a decimal comma. ToExBtw divides out the
''' rate and keeps four decimals: 121 at 21 gives 100, and 100 gives 82.6446. A rate of -100 throws
''' DivideByZeroException.
''' </summary>
Public Class DecimalExtensionsTests
    <Fact>
    Public Sub Money_RoundsFormatsAndRemovesVat()
        Dim vorige = CultureInfo.CurrentCulture
        CultureInfo.CurrentCulture = New CultureInfo("nl-NL")
        Try
            Assert.Equal(2.35D, (2.345D).ToBankersRounding())
            Assert.Equal("€ 1.234,57", (1234.565D).ToMooiePrijs())
            Assert.Equal(100D, (121D).ToExBtw(21D))
        Finally
            CultureInfo.CurrentCulture = vorige
        End Try
    End Sub

    ' Midpoints go away from zero, not to even, on both sides of zero and in the price text.
    <Theory>
    <InlineData(0.125, 0.13, "€ 0,13")>
    <InlineData(-2.345, -2.35, "€ -2,35")>
    Public Sub Rounding_MidpointAwayFromZero(bedrag As Double, afgerond As Double, prijs As String)
        Dim vorige = CultureInfo.CurrentCulture
        CultureInfo.CurrentCulture = New CultureInfo("nl-NL")
        Try
            Assert.Equal(CDec(afgerond), CDec(bedrag).ToBankersRounding())
            Assert.Equal(prijs, CDec(bedrag).ToMooiePrijs())
        Finally
            CultureInfo.CurrentCulture = vorige
        End Try
    End Sub

    <Fact>
    Public Sub ToExBtw_RoundsToFourDecimals_AndFailsOnMinus100()
        Assert.Equal(82.6446D, (100D).ToExBtw(21D))
        Assert.Throws(Of DivideByZeroException)(Function() (100D).ToExBtw(-100D))
    End Sub
End Class
