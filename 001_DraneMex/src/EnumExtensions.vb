Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Linq
Public Module EnumExtensions

    ''' <summary>
    ''' Geeft de descriptive text voor een Enum waarde.
    ''' </summary>
    <Extension()>
    Public Function GetDescription(value As [Enum]) As String
        ' A Flags combination formats as "A, B", so each name is looked up on its own field.
        Dim namen = value.ToString().Split(","c)
        Dim result As New List(Of String)
        For Each name In namen
            name = name.Trim()
            Dim attributes As DescriptionAttribute() = value.GetType().GetField(name)?.GetCustomAttributes(GetType(DescriptionAttribute), False)
            If attributes?.Length > 0 Then
                result.Add(attributes(0).Description)
            Else
                ' Names without a Description attribute fall back to the member name, and a value that
                ' no member has to its number.
                result.Add(name)
            End If
        Next
        Return String.Join(", ", result)
    End Function

    ''' <summary>
    ''' Geeft een generic list met alle enum waarden.
    ''' </summary>
    Public Function GetValues(Of TEnum As {Structure, IConvertible, IComparable, IFormattable})() As List(Of TEnum)
        ' The order follows Enum.GetValues, sorted by underlying value. Aliases with the same
        ' value are all included.
        Return [Enum].GetValues(GetType(TEnum)).Cast(Of TEnum)().ToList()
    End Function
End Module
