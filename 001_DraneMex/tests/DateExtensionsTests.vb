Public Class DateExtensionsTests
    <Fact>
    Public Sub GetIso8601WeekOfYear_GivesIsoWeek()
        Assert.Equal(53, New Date(2026, 12, 31).GetIso8601WeekOfYear())
    End Sub

    ' Monday to Wednesday are moved to their Thursday, so the week can fall in the next year;
    ' the other days keep the week of the year before.
    <Theory>
    <InlineData(2018, 12, 31, 1)>
    <InlineData(2025, 12, 31, 1)>
    <InlineData(2021, 1, 1, 53)>
    Public Sub GetIso8601WeekOfYear_AtYearBoundary(jaar As Integer, maand As Integer, dag As Integer, week As Integer)
        Assert.Equal(week, New Date(jaar, maand, dag).GetIso8601WeekOfYear())
    End Sub

    <Fact>
    Public Sub UtcToZoned_AndZonedToUtc_RoundTrip()
        Dim utc = New Date(2026, 7, 1, 12, 0, 0, DateTimeKind.Utc)
        Dim lokaal = utc.UtcToZoned("Europe/Amsterdam")
        Assert.Equal(New Date(2026, 7, 1, 14, 0, 0), lokaal)
        Dim terug = lokaal.ZonedToUtc("Europe/Amsterdam")
        Assert.Equal(utc, terug)
        Assert.Equal(DateTimeKind.Utc, terug.Kind)
    End Sub

    ' 02:30 is skipped on the last Sunday of March and repeated on the last Sunday of October.
    <Theory>
    <InlineData(3, 29, GetType(SkippedTimeException))>
    <InlineData(10, 25, GetType(AmbiguousTimeException))>
    Public Sub ZonedToUtc_ThrowsOnSkippedOrRepeatedTime(maand As Integer, dag As Integer, fout As Type)
        Assert.Throws(fout, Function() New Date(2026, maand, dag, 2, 30, 0).ZonedToUtc("Europe/Amsterdam"))
    End Sub
End Class
