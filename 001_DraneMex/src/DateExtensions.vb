' Extension methods on Date that compute the ISO 8601 week number and use NodaTime's tz database
' zones to convert between UTC and a zone's local time.
Imports System.Globalization
Imports System.Runtime.CompilerServices
Imports NodaTime
Public Module DateExtensions
    <Extension>
    Public Function GetIso8601WeekOfYear([date] As Date) As Integer
        Dim cal = CultureInfo.InvariantCulture.Calendar
        Dim dow = cal.GetDayOfWeek([date])

        ' Moving Monday to Wednesday forward three days reaches that week's Thursday, so a
        ' late-December week whose Thursday falls in January reports week 1.
        If dow >= DayOfWeek.Monday AndAlso dow <= DayOfWeek.Wednesday Then [date] = [date].AddDays(3)

        Return cal.GetWeekOfYear([date], CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Monday)
    End Function

    <Extension()>
    Public Function UtcToZoned(utcDate As Date, tzdbZoneID As String) As Date
        Dim zone As DateTimeZone = DateTimeZoneProviders.Tzdb.GetZoneOrNull(tzdbZoneID)
        ' FromDateTimeUtc requires Kind Utc; the result has Kind Unspecified.
        Return Instant.FromDateTimeUtc(utcDate).InZone(zone).ToDateTimeUnspecified()
    End Function

    <Extension()>
    Public Function ZonedToUtc(zonedDate As Date, tzdbZoneID As String) As Date
        Dim zone As DateTimeZone = DateTimeZoneProviders.Tzdb.GetZoneOrNull(tzdbZoneID)
        Dim local As LocalDateTime = LocalDateTime.FromDateTime(zonedDate)
        ' AtStrictly throws when the local time is skipped or ambiguous at a daylight-saving
        ' transition.
        Return zone.AtStrictly(local).ToDateTimeUtc()
    End Function
End Module
