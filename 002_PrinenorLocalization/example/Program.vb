''' <summary>
''' Takes one or more enum names and looks each one up as Prinenor.Localization.&lt;name&gt; in
''' LocalizationAlgemeen's assembly. For each enum it prints every key from GetEnumValues that
''' starts with the enum's full name and a dot, next to the member's number, which is parsed back
''' from the rest of the key. It returns 1 at the first name that is not found or is not an enum,
''' after the earlier names have been printed.
''' </summary>
Module Program
    Function Main(args As String()) As Integer
        If args.Length = 0 Then
            Console.WriteLine("Usage: PrinenorLocalization.Example <enum name> [<enum name> ...]   e.g. Algemeen")
            Return 1
        End If
        Dim sleutels = New LocalizationAlgemeen().GetEnumValues()
        For Each naam In args
            Dim enumType = GetType(LocalizationAlgemeen).Assembly.GetType("Prinenor.Localization." & naam)
            If enumType Is Nothing OrElse Not enumType.IsEnum Then
                Console.WriteLine("No public enum named {0}", naam)
                Return 1
            End If
            Dim prefix = enumType.FullName & "."
            For Each sleutel In sleutels.Where(Function(s) s.StartsWith(prefix, StringComparison.Ordinal))
                Console.WriteLine("{0,4}  {1}", CInt([Enum].Parse(enumType, sleutel.Substring(prefix.Length))), sleutel)
            Next
        Next
        Console.WriteLine("Total keys: {0}", sleutels.Count)
        Return 0
    End Function
End Module
