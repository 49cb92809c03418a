''' <summary>
''' Reads a UTC date and time, a time zone id, an amount and a URL, with an optional culture as a
''' fifth argument, and prints what the helpers make of them. The date and amount are parsed with
''' the invariant culture, but the culture from the fifth argument or nl-NL then formats every later
''' line. If there are fewer than four arguments, or the date, zone or amount do not parse, it
''' prints the usage text and returns 1. The zone conversions run inside a Try, so an unknown zone
''' or a skipped or repeated local time only prints the error message. The raw amount text is also
''' parsed again in several other ways.
''' </summary>
Module Program
    Function Main(args As String()) As Integer
        Dim inv = CultureInfo.InvariantCulture
        Dim datum = If(args.Length > 0, args(0).ToDateOrNothing(inv), Nothing)
        Dim zone = If(args.Length > 1, args(1).NothingOrTrimmedString(), Nothing)
        Dim bedrag = If(args.Length > 2, args(2).ToDecimalOrNothing(inv), Nothing)
        If args.Length < 4 OrElse datum Is Nothing OrElse zone Is Nothing OrElse bedrag Is Nothing Then
            Console.WriteLine("Usage: DraneMex.Example <utc yyyy-MM-ddTHH:mm> <tzdb zone> <amount> <url> [culture, default nl-NL]")
            Return 1
        End If
        CultureInfo.CurrentCulture = New CultureInfo(If(args.Length > 4, args(4), "nl-NL"))
        Dim utc = Date.SpecifyKind(datum.Value, DateTimeKind.Utc)
        Dim week = utc.GetIso8601WeekOfYear()
        Console.WriteLine("ISO week:          {0}", week)
        Try
            Console.WriteLine("UTC to {0}: {1:yyyy-MM-dd HH:mm}", zone, utc.UtcToZoned(zone))
            Console.WriteLine("{0} to UTC: {1:yyyy-MM-dd HH:mm}", zone, utc.ZonedToUtc(zone))
        Catch ex As Exception
            Console.WriteLine("Zone {0}: {1}", zone, ex.Message)
        End Try
        Console.WriteLine("Rounded:           {0}", bedrag.Value.ToBankersRounding())
        Console.WriteLine("Price text:        {0}", bedrag.Value.ToMooiePrijs())
        Console.WriteLine("Ex VAT at 21:      {0}", bedrag.Value.ToExBtw(21))
        Dim url As New Uri(args(3))
        Console.WriteLine("URL + week:        {0}", url.AddOrUpdateParameter("week", week.ToString()))
        Console.WriteLine("URL a replaced:    {0}", url.AddOrUpdateParameter("a", "0"))
        Console.WriteLine("Amount IsInt:      {0}", args(2).IsInt())
        Console.WriteLine("Amount as nl-NL:   {0}", args(2).ToDecimalOrNothing(New CultureInfo("nl-NL")))
        Console.WriteLine("Zone has 'europe': {0}", StringExtensions.Contains(zone, "europe", StringComparison.OrdinalIgnoreCase))
        Console.WriteLine("Week as weekday:   {0}", week.ToEnumOrNothing(Of DayOfWeek)())
        Console.WriteLine("Amount as weekday: {0}", args(2).ToEnumOrDefault(DayOfWeek.Monday))
        Return 0
    End Function
End Module
