Imports System.Globalization
Imports System.Runtime.CompilerServices

Public Module StringExtensions

    ''' <summary>
    ''' String extension methode voor contains, de overload met StringComparison (die er in .NET Framework al in zit).
    ''' </summary>
    <Extension()>
    Public Function Contains(source As String, toCheck As String, comparisonType As StringComparison) As Boolean
        ' source must not be Nothing. An empty toCheck always returns True, because IndexOf
        ' returns 0.
        Return source.IndexOf(toCheck, comparisonType) >= 0
    End Function

    ''' <summary>
    ''' Controleert de input of deze WhiteSpace, Empty of Nothing is.
    ''' Geeft in het geval dat diets het geval is Nothing terug. 
    ''' Is dit niet het geval dan wordt de getrimde string teruggeven.
    ''' </summary>
    <Extension()>
    Public Function NothingOrTrimmedString(input As String) As String
        ' Input of only whitespace maps to Nothing, so callers never get an empty string back.
        If String.IsNullOrWhiteSpace(input) Then
            Return Nothing
        Else
            Return input.Trim()
        End If
    End Function


    ''' <summary>
    ''' Default TryParse, kan goed voor een quick if check zijn
    ''' </summary>
    <Extension()>
    Public Function IsInt(input As String) As Boolean
        Dim result As Integer
        ' This uses the current culture with NumberStyles.Integer. Surrounding whitespace and
        ' a sign are allowed, but thousands separators are not. Values outside the Int32 range
        ' give False.
        Return Integer.TryParse(input, result)
    End Function

    ''' <summary>
    ''' String naar Integer.
    ''' wel ophalen van de waarde bij geslaagde cast, anders defaultwaarde
    ''' </summary>
    ''' <param name="input">De te parsen input string</param>
    ''' <param name="defaultWaarde">De te gebruiken defaultwaarde als de parse niet gaat.
    ''' Heeft een standaardwaarde van 0</param>
    <Extension()>
    Public Function ToIntegerOrDefault(input As String, Optional defaultWaarde As Integer = 0) As Integer
        Dim result As Integer
        ' Nothing, empty or overflowing input returns defaultWaarde.
        If Integer.TryParse(input, result) Then
            Return result
        Else
            Return defaultWaarde
        End If
    End Function

    ''' <summary>
    ''' String naar Integer?
    ''' Wel ophalen van de waarde bij geslaagde cast, anders Nothing
    ''' </summary>
    <Extension>
    Public Function ToIntegerOrNothing(input As String) As Integer?
        Dim result As Integer
        Return If(Integer.TryParse(input, result), New Integer?(result), Nothing)
    End Function

    ''' <summary>
    ''' String naar Decimal of default value
    ''' Met provider om regionale decimaal charactertes toe te staan.
    ''' </summary>
    <Extension()>
    Public Function ToDecimalOrDefault(input As String, provider As IFormatProvider, Optional defaultWaarde As Integer = 0) As Decimal
        Dim result As Decimal
        ' NumberStyles.Number allows the provider's thousands and decimal separators: with
        ' nl-NL, "1.234,5" gives 1234.5. Exponent notation fails and returns the default.
        Return If(Decimal.TryParse(input, NumberStyles.Number, provider, result), result, defaultWaarde)
    End Function

    ''' <summary>
    ''' String naar Decimal? nav gebuikersinput. 
    ''' Met provider om regionale decimaal charactertes toe te staan.
    ''' </summary>
    <Extension()>
    Public Function ToDecimalOrNothing(input As String, provider As IFormatProvider) As Decimal?
        Dim result As Decimal
        Return If(Decimal.TryParse(input, NumberStyles.Number, provider, result), New Decimal?(result), Nothing)
    End Function

    ''' <summary>
    ''' String naar Boolean Of default, met standaard defaultwaarde van False.
    ''' </summary>
    <Extension()>
    Public Function ToBooleanOrDefault(input As String, Optional defaultWaarde As Boolean = False) As Boolean
        Dim result As Boolean
        ' Only "True" or "False" parse, ignoring case and surrounding whitespace. "1", "ja" or
        ' "yes" return the default.
        Return If(Boolean.TryParse(input, result), result, defaultWaarde)
    End Function

    ''' <summary>
    ''' String naar Boolean? nav gebuikersinput.
    ''' </summary>
    <Extension()>
    Public Function ToBooleanOrNothing(input As String) As Boolean?
        Dim result As Boolean
        Return If(Boolean.TryParse(input, result), New Boolean?(result), Nothing)
    End Function

    ''' <summary>
    ''' String naar DateTime? of Nothing 
    ''' Met provider om regionale datumformaten toe te staan.
    ''' </summary>
    <Extension()>
    Public Function ToDateOrNothing(input As String, provider As IFormatProvider) As DateTime?
        Dim waarde As DateTime
        ' The day and month order of ambiguous input follows the provider's date patterns.
        Return If(DateTime.TryParse(input, provider, DateTimeStyles.None, waarde), New DateTime?(waarde), Nothing)
    End Function

    ''' <summary>
    ''' String naar Enum. 
    ''' Indien gebruik van Flags dan cast direct.
    ''' Indien geen Flags en een Integer, dan checken of een waarde in de 
    ''' enumeratie aanwezig is. Indien deze aanwezig is dan cast, indien deze 
    ''' niet aanwezig is dan exceptie.
    ''' </summary>
    ''' <exception cref="ArgumentNullException">Bij geen input.</exception>
    ''' <exception cref="ArgumentException">Bij ongeldige cast.</exception>
    <Extension()>
    Public Function ToEnumOrThrow(Of T As Structure)(input As String) As T
        ' Whitespace also counts as no input.
        If String.IsNullOrWhiteSpace(input) Then
            Throw New ArgumentNullException("Om de enum te parsen moet iets worden doorgegeven. input is Nothing")
        Else
            ' Only numeric input for enums without Flags is checked against the defined
            ' values. Flags combinations such as 3 pass as they are. IsInt is tested before
            ' Integer.Parse, so the parse cannot throw.
            If Not GetType(T).GetCustomAttributes(GetType(FlagsAttribute), False).Any() AndAlso input.IsInt AndAlso
                    (Not [Enum].IsDefined(GetType(T), Integer.Parse(input))) Then
                Throw New ArgumentException("De doorgegeven integer kan niet worden gevonden in de enum")
            Else
                ' Matching ignores case. An unknown name makes Enum.Parse throw
                ' ArgumentException.
                Return CType([Enum].Parse(GetType(T), input, True), T)
            End If

        End If
    End Function

    ''' <summary>
    ''' String naar Enum? nav gebuikersinput.
    ''' </summary>
    <Extension()>
    Public Function ToEnumOrNothing(Of T As Structure)(input As String) As T?
        Dim enumResult As T = Nothing
        ' Matching ignores case. Nothing or empty input gives Nothing instead of throwing.
        Return If([Enum].TryParse(input, True, enumResult), New T?(enumResult), Nothing)
    End Function

    ''' <summary>
    ''' String naar Enum waarde of de defaultwaarde in het geval dat
    ''' het parsen niet gelukt is.
    ''' </summary>
    <Extension()>
    Public Function ToEnumOrDefault(Of T As Structure)(input As String, defaultWaarde As T) As T
        Dim enumResult As T? = ToEnumOrNothing(Of T)(input)
        Return If(enumResult.HasValue, enumResult.Value, defaultWaarde)
    End Function
End Module
