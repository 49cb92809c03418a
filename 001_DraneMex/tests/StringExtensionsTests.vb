''' <summary>
''' Checks the extensions that read user input as integers, decimals, booleans, dates, trimmed
''' strings and enum values. Most readers come as a pair or triple that gives False, Nothing or a
''' default on bad input, and several theories feed one input to each form so their answers must
''' agree. Decimal and date parsing follows the CultureInfo passed in.
''' </summary>
Public Class StringExtensionsTests
    <Fact>
    Public Sub ReadsUserInput()
        ' nl-NL uses a point for thousands, a comma for decimals and day-month-year order, so
        ' "1.234,5" reads as 1234.5 and "31-12-2026" as 31 December.
        Dim nl As New CultureInfo("nl-NL")
        Assert.True(" 42 ".IsInt())
        Assert.Equal(42, "42".ToIntegerOrDefault())
        Assert.Equal(Of Integer?)(42, "42".ToIntegerOrNothing())
        Assert.Equal(1234.5D, "1.234,5".ToDecimalOrDefault(nl))
        Assert.Equal(Of Decimal?)(1234.5D, "1.234,5".ToDecimalOrNothing(nl))
        Assert.True("True".ToBooleanOrDefault())
        Assert.Equal(Of Boolean?)(False, "false".ToBooleanOrNothing())
        Assert.Equal(Of Date?)(New Date(2026, 12, 31), "31-12-2026".ToDateOrNothing(nl))
        Assert.Equal("Jan", "  Jan ".NothingOrTrimmedString())
        Assert.True(StringExtensions.Contains("Hallo", "HAL", StringComparison.OrdinalIgnoreCase))
    End Sub

    ' Nothing, thousands separators and overflow give False, Nothing or the default.
    <Theory>
    <InlineData(Nothing)>
    <InlineData("1.000")>
    <InlineData("2147483648")>
    Public Sub IntegerReaders_RejectInvalidInput(invoer As String)
        Assert.False(invoer.IsInt())
        Assert.Null(invoer.ToIntegerOrNothing())
        Assert.Equal(7, invoer.ToIntegerOrDefault(7))
    End Sub

    ' The provider sets the separators; exponents are refused.
    <Theory>
    <InlineData("1.234,5", "nl-NL", "1234.5")>
    <InlineData("1.234,5", "en-US", Nothing)>
    <InlineData("1e3", "en-US", Nothing)>
    Public Sub DecimalReaders_FollowProvider(invoer As String, cultuur As String, verwacht As String)
        Dim c As New CultureInfo(cultuur)
        Dim waarde = invoer.ToDecimalOrNothing(c)
        ' Decimal cannot be an attribute argument, so the expected value travels as invariant
        ' text, with Nothing meaning the input must be refused.
        Assert.Equal(verwacht, waarde?.ToString(CultureInfo.InvariantCulture))
        ' When parsing fails, waarde is Nothing and the default 7 must come back; otherwise both
        ' readers must give the same value.
        Assert.Equal(If(waarde, 7D), invoer.ToDecimalOrDefault(c, 7))
    End Sub

    <Theory>
    <InlineData(" TRUE ", True)>
    <InlineData("1", Nothing)>
    <InlineData("ja", Nothing)>
    Public Sub BooleanReaders_OnlyTrueOrFalse(invoer As String, verwacht As Boolean?)
        Assert.Equal(verwacht, invoer.ToBooleanOrNothing())
        ' A refused input leaves verwacht as Nothing, so the default True is expected.
        Assert.Equal(If(verwacht, True), invoer.ToBooleanOrDefault(True))
    End Sub

    <Theory>
    <InlineData("nl-NL", 2)>
    <InlineData("en-US", 1)>
    Public Sub ToDateOrNothing_DayMonthOrderFollowsProvider(cultuur As String, maand As Integer)
        ' "01-02-2026" is 1 February under nl-NL but 2 January under en-US, hence month 2 or 1.
        Assert.Equal(maand, "01-02-2026".ToDateOrNothing(New CultureInfo(cultuur)).Value.Month)
    End Sub

    <Theory>
    <InlineData(Nothing)>
    <InlineData(" " & vbTab)>
    Public Sub NothingOrTrimmedString_BlankGivesNothing(invoer As String)
        Assert.Null(invoer.NothingOrTrimmedString())
    End Sub

    <Theory>
    <InlineData("HAL", StringComparison.Ordinal, False)>
    <InlineData("", StringComparison.Ordinal, True)>
    Public Sub Contains_UsesComparison(zoek As String, vergelijking As StringComparison, verwacht As Boolean)
        ' An empty search string is expected to count as found.
        Assert.Equal(verwacht, StringExtensions.Contains("Hallo", zoek, vergelijking))
    End Sub

    <Fact>
    Public Sub ConvertsToEnum()
        Assert.Equal(Kleur.Blauw, "blauw".ToEnumOrThrow(Of Kleur)())
        ' Rood, Groen and Blauw take 0, 1 and 2 by default, so 1 maps to Groen.
        Assert.Equal(Kleur.Groen, (1).ToEnumOrThrow(Of Kleur)())
        Assert.Equal(Of Kleur?)(Kleur.Groen, "Groen".ToEnumOrNothing(Of Kleur)())
        Assert.Equal(Kleur.Rood, "Paars".ToEnumOrDefault(Kleur.Rood))
    End Sub

    <Theory>
    <InlineData("5", GetType(ArgumentException))>
    <InlineData("Paars", GetType(ArgumentException))>
    <InlineData("", GetType(ArgumentNullException))>
    <InlineData(" ", GetType(ArgumentNullException))>
    Public Sub ToEnumOrThrow_RejectsUndefinedOrEmptyInput(invoer As String, fout As Type)
        ' Assert.Throws wants the exact type, so blank input must give ArgumentNullException and
        ' not its base ArgumentException.
        Assert.Throws(fout, Function() invoer.ToEnumOrThrow(Of Kleur)())
    End Sub

    ' With Flags a number is not checked against the members, so a combination passes.
    <Fact>
    Public Sub ToEnumOrThrow_AcceptsFlagsCombination()
        ' "3" is Lezen (1) Or Schrijven (2).
        Assert.Equal(Rechten.Lezen Or Rechten.Schrijven, "3".ToEnumOrThrow(Of Rechten)())
    End Sub

    ' Unlike ToEnumOrThrow, a number that no member has still gives a value.
    <Fact>
    Public Sub ToEnumOrNothing_KeepsUndefinedNumber()
        Assert.Equal(Of Kleur?)(CType(99, Kleur), (99).ToEnumOrNothing(Of Kleur)())
    End Sub
End Class
