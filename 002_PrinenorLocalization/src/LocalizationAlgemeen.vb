''' <summary>
''' Returns a new list with one key per member of each public top-level enum in this assembly under
''' Prinenor.Localization, written as the enum's full name, a dot, and the member name.
''' </summary>
Public Class LocalizationAlgemeen
    Public Function GetEnumValues() As List(Of String)
        Dim listEnums As New List(Of String)
        For Each enumType As Type In
            Reflection.Assembly.GetExecutingAssembly.GetTypes _
            .Where(Function(x) x.IsEnum AndAlso x.IsPublic)
            ' AssemblyQualifiedName begins with the namespace-qualified type name, so this prefix
            ' test selects enums by namespace.
            If enumType.AssemblyQualifiedName.StartsWith("Prinenor.Localization") Then
                For Each name As String In System.Enum.GetNames(enumType)
                    listEnums.Add(String.Format("{0}.{1}", enumType.FullName, name))
                Next
            End If
        Next
        Return listEnums
    End Function
End Class
