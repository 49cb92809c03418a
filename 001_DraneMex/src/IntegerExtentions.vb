Imports System.Runtime.CompilerServices
Public Module IntegerExtentions

    ''' <summary>
    ''' Integer + T(enum) => Nullable(Of T)
    ''' </summary>
    <Extension()>
    Public Function ToEnumOrNothing(Of T As Structure)(input As Integer) As T?
        ' This goes through the string overload, so Enum.TryParse rules apply. A number that
        ' is not defined in T still yields a value.
        Return StringExtensions.ToEnumOrNothing(Of T)(input.ToString())
    End Function

    ''' <summary>
    ''' Integer + T(enum) => T
    ''' </summary>
    <Extension()>
    Public Function ToEnumOrDefault(Of T As Structure)(input As Integer, defaultWaarde As T) As T
        Return StringExtensions.ToEnumOrDefault(Of T)(input.ToString(), defaultWaarde)
    End Function

    ''' <summary>
    ''' Integer + T(enum) => T, exceptie bij een ongeldige waarde
    ''' </summary>
    <Extension()>
    Public Function ToEnumOrThrow(Of T As Structure)(input As Integer) As T
        ' The string overload rejects an undefined number only when T has no Flags attribute.
        Return StringExtensions.ToEnumOrThrow(Of T)(input.ToString())
    End Function
End Module
