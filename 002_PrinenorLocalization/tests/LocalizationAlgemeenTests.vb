''' <summary>
''' Fixes that GetEnumValues gives the key Namespace.Enum.Member for each member of each exported
''' enum, and nothing more. Both lists are sorted ordinally before they are compared, so order does
''' not count but duplicates do. The tests also fix that each enum numbers its members by position
''' from zero, so that App.AppTeamsDropdown is 28 and Algemeen.VolledigeNaam is 110.
''' </summary>
Public Class LocalizationAlgemeenTests
    Private Shared ReadOnly Sleutels As List(Of String) = New LocalizationAlgemeen().GetEnumValues()

    Private Shared Function PubliekeEnums() As IEnumerable(Of Type)
        Return GetType(App).Assembly.GetExportedTypes().Where(Function(t) t.IsEnum)
    End Function

    <Fact>
    Public Sub EnumMemberIsKey_NumberedByPosition()
        Assert.Contains("Prinenor.Localization.App.AppTeamsDropdown", Sleutels)
        Assert.Equal(28, CInt(App.AppTeamsDropdown))
        Assert.Equal(110, CInt(Algemeen.VolledigeNaam))
    End Sub

    <Fact>
    Public Sub GetEnumValues_ListsEveryMemberOfEveryPublicEnum()
        Dim verwacht = PubliekeEnums().SelectMany(Function(t) [Enum].GetNames(t).Select(Function(n) t.FullName & "." & n))
        Assert.Equal(verwacht.Order(StringComparer.Ordinal), Sleutels.Order(StringComparer.Ordinal))
    End Sub

    ' No member sets a value: in every enum the n-th declared member is n - 1.
    <Fact>
    Public Sub EveryEnum_NumbersMembersByPosition()
        For Each t In PubliekeEnums()
            Dim velden = t.GetFields(BindingFlags.Public Or BindingFlags.Static)
            For i = 0 To velden.Length - 1
                Assert.True(i = CInt(velden(i).GetValue(Nothing)), t.Name & "." & velden(i).Name & " is not " & i)
            Next
        Next
    End Sub
End Class
